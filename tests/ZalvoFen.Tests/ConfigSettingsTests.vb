Imports System.Xml
Imports ZalvoFen

Public Class ConfigSettingsTests

    Private Shared ReadOnly Property Settings As Global.ZalvoFen.My.MySettings
        Get
            Return Global.ZalvoFen.My.MySettings.Default
        End Get
    End Property

    <Fact>
    Public Sub UserSettingsGoToSgconfigAndComeBack()
        ' The settings file sits beside the program's assembly, named after it with ".sgconfig"
        ' added.
        Dim sgconfig As String = GetType(ConfigSettings).Assembly.Location & ".sgconfig"
        Dim original As String = Settings.CodUhr
        Try
            ' The file is deleted first so that SaveSettings has to write it from nothing.
            File.Delete(sgconfig)
            Dim oConfig As New ConfigSettings
            oConfig.SaveSettings()

            Dim doc As New XmlDocument
            doc.Load(sgconfig)
            Dim codUhr As XmlElement = CType(doc.SelectSingleNode("//setting[@name='CodUhr']"), XmlElement)
            Assert.Equal(original, codUhr("value").InnerText)
            Assert.NotNull(doc.SelectSingleNode("//setting[@name='InactiveTimeOut']"))
            ' SaveSettings writes some settings and leaves others out, so the test checks both a
            ' present setting and an absent one.
            Assert.Null(doc.SelectSingleNode("//setting[@name='SysTRest_brivinia_briviniarestaurant']"))

            codUhr("value").InnerText = "ALT7"
            doc.Save(sgconfig)
            ' ReloadSettings reads the edited file back into the shared MySettings.Default, so the
            ' new value shows through the Settings property.
            oConfig.ReloadSettings()
            Assert.Equal("ALT7", Settings.CodUhr)
        Finally
            File.Delete(sgconfig)
            ' MySettings.Default is shared by the whole test process, so the first value is put
            ' back and saved even when an assertion fails.
            Settings.CodUhr = original
            Settings.Save()
        End Try
    End Sub

End Class
