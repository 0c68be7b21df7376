''' <summary>
''' The program's start: the free licence registration first, then the Settings screen.
''' </summary>
Module Startup

    Sub Main()
        Dim frm As New frmFreeLicense
        frm.ShowDialog()
        frm = Nothing
        Application.Run(New frmSettings)
    End Sub

End Module
