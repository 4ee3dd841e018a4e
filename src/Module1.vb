''' <summary>
''' Entry point: turns on visual styles and GDI+ text rendering before any form exists, then runs
''' Form1 until it closes.
''' </summary>
Module Module1
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(True)
        Application.Run(New Form1)
    End Sub
End Module
