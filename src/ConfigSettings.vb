Imports System.Xml
Imports System.IO

Class ConfigSettings

    ''' <summary>
    ''' Both settings files sit next to the running assembly: its full path plus ".config" or
    ''' ".sgconfig".
    ''' </summary>
    Private Function getConfigFilePath() As String
        Return System.Reflection.Assembly.GetExecutingAssembly().Location() + ".config"
    End Function
    Private Function getSGConfigFilePath() As String
        Return System.Reflection.Assembly.GetExecutingAssembly().Location() + ".sgconfig"
    End Function
    Public Function getPath() As String
        Dim cPath As String = System.Reflection.Assembly.GetExecutingAssembly().Location()
        ' Strips "<assembly name>.exe" from the location, leaving the folder with its trailing
        ' separator.
        Return cPath.Replace(System.Reflection.Assembly.GetExecutingAssembly().GetName().Name + ".exe", "").Trim()
    End Function
    Private Function getUserSettings(ByVal cSourceXMLFile As String) As XmlDocument
        Dim oDocSource As New XmlDocument()
        ' External resolution is switched off before Load.
        oDocSource.XmlResolver = Nothing
        oDocSource.Load(cSourceXMLFile)
        Dim oDocDest As New XmlDocument()
        ' The first child of the first userSettings element is deep-copied into a new document as
        ' its root.
        Dim oNodeSource As XmlNode = oDocSource.GetElementsByTagName("userSettings")(0).FirstChild()
        Dim oNodeCopy As XmlNode = oDocDest.ImportNode(oNodeSource, True)
        oDocDest.AppendChild(oNodeCopy)
        Return oDocDest
    End Function
    Public Sub SaveSettings()
        Dim oDs As New DataSet()
        Dim oDocDest As XmlDocument = getUserSettings(getConfigFilePath())
        oDs.ReadXml(New System.Xml.XmlNodeReader(oDocDest))
        Dim i As Int16
        ' Column 0 holds a value and column 1 the setting name. Each value is replaced by the
        ' current setting before the rows overwrite the .sgconfig file.
        For i = 0 To oDs.Tables(0).Rows.Count - 1
            oDs.Tables(0).Rows(i)(0) = My.Settings(CType(oDs.Tables(0).Rows(i)(1), String))
        Next

        Dim oFileStream As New FileStream(getSGConfigFilePath(), FileMode.Create)
        oDs.WriteXml(oFileStream)
        oFileStream.Close()
    End Sub
    Public Sub ReloadSettings()
        ' On first run the .sgconfig file is created from the current settings. Otherwise each
        ' stored value is converted to the type of its setting and saved.
        If Not System.IO.File.Exists(getSGConfigFilePath()) Then
            SaveSettings()
        Else
            Dim oDs As New DataSet()
            Dim oXmlDoc As New XmlDocument()
            oXmlDoc.XmlResolver = Nothing
            oXmlDoc.Load(getSGConfigFilePath())

            oDs.ReadXml(New System.Xml.XmlNodeReader(oXmlDoc))

            Dim i As Int16
            For i = 0 To oDs.Tables(0).Rows.Count - 1
                My.Settings(CType(oDs.Tables(0).Rows(i)(1), String)) = Convert.ChangeType(oDs.Tables(0).Rows(i)(0), My.Settings(CType(oDs.Tables(0).Rows(i)(1), String)).GetType())
            Next
            My.Settings.Save()
        End If
    End Sub
End Class
