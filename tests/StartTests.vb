''' <summary>
''' Checks the order the program opens its screens and the Settings screen's first view.
''' Startup.Main runs under Gui.Watch, which closes each form as it appears, so the licence dialog
''' returns and Application.Run ends when Settings closes; the other test opens Settings directly.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainShowsFreeLicenseThenSettings()
        Dim seen As New List(Of String)
        Gui.Watch(AddressOf Startup.Main, Sub(frm)
                                              seen.Add(frm.Name)
                                              frm.Close()
                                          End Sub)
        Assert.Equal({"frmFreeLicense", "frmSettings"}, seen)
    End Sub

    <Fact>
    Public Sub SettingsOpensWithItsTabsAndIcon()
        Using frm As New frmSettings
            frm.Show()
            Assert.Equal({"General", "US Settings", "CA Settings", "MX Settings", "Store Locator"},
                         frm.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
            Assert.Equal(New Drawing.Size(16, 16), frm.Icon.Size)
        End Using
    End Sub

End Class
