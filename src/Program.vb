''' <summary>
''' Shows AcesssData modelessly, then runs Form1 as the application's main form.
''' </summary>
Module Program

    <STAThread()> _
    Sub Main()
        AcesssData.Show()
        Application.Run(Form1)
    End Sub

End Module
