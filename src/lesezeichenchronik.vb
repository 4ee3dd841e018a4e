''' <summary>
''' Holds the saved history in ListBox2. It is never shown; Browser reads and writes its list.
''' </summary>
Public Class lesezeichenchronik

    Public Sub New()
        InitializeComponent()
        If My.Settings.bookmanage IsNot Nothing Then
            For Each eintrag As String In My.Settings.bookmanage
                Me.ListBox2.Items.Add(eintrag)
            Next
        End If
    End Sub

End Class
