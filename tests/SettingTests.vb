Imports System.Xml

Public Class SettingTests

    <Fact>
    Public Sub SaveSettingWritesTheKeyAndASecondSaveReplacesIt()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(folder)
        Dim before As String = Environment.CurrentDirectory
        ' SaveSetting writes settings.xml into the current directory, so a fresh temporary folder
        ' keeps the real file untouched.
        Environment.CurrentDirectory = folder
        Try
            [Global].License_Key = "FIRST-KEY"
            [Global].SaveSetting()
            [Global].License_Key = "SECOND-KEY"
            [Global].SaveSetting()

            Dim doc As New XmlDocument
            doc.Load(Path.Combine(folder, "settings.xml"))
            Dim keys As XmlNodeList = doc.SelectNodes("/Settings/General/LICENSEKEY")
            ' Exactly one LICENSEKEY node holding the second key shows that a save replaces the
            ' key instead of adding another.
            Assert.Equal(1, keys.Count)
            Assert.Equal("SECOND-KEY", keys(0).InnerText)
        Finally
            Environment.CurrentDirectory = before
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
