Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        Private Property Referrer As Object
        
        Private Sub StartupEvent(sender As Object, e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Gecko.Xpcom.Initialize("Firefox")
        End Sub
    End Class
End Namespace
