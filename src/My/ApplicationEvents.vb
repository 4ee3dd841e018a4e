Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        Private _inlineAssignHelper As Object
        
        Private Property InlineAssignHelper(myStream As System.IO.Stream, stream As System.IO.Stream) As Object
            Get
                Return _inlineAssignHelper
            End Get
            Set(value As Object)
                _inlineAssignHelper = value
            End Set
        End Property
        
        Private Property Refrerer As Object
        
        Private Sub StartupEvent(sender As Object, e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Gecko.Xpcom.Initialize("Firefox")
        End Sub
    End Class
End Namespace
