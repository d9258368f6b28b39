''' <summary>
''' Copies the configured connection string into the shared business layer, then runs Form1's
''' message loop.
''' </summary>
Module Program
    <STAThread()>
    Sub Main()
        MicroFour.StrataFrame.Business.BusinessLayer.ConnectionString = My.Settings.ConnectionString
        Application.Run(New Form1())
    End Sub
End Module
