Imports System.Xml

''' <summary>
''' Reads and writes the appSettings of a config file beside the program (WorkTools.exe.config).
''' </summary>
Public Class ConfigFiles

    Private strFileName As String

    Public Sub New(ByVal strFile As String)
        strFileName = Application.StartupPath & "\" & strFile
    End Sub

    Private Function loadSettings(ByRef objDoc As XmlDocument) As XmlElement
        objDoc = New XmlDocument
        If File.Exists(strFileName) Then objDoc.Load(strFileName) Else objDoc.LoadXml("<configuration />")
        Dim objSettings As XmlElement = objDoc.DocumentElement.SelectSingleNode("appSettings")
        If objSettings Is Nothing Then objSettings = objDoc.DocumentElement.AppendChild(objDoc.CreateElement("appSettings"))
        Return objSettings
    End Function

    ''' <summary>Returns the value of the key, or "" when the file or the key is missing.</summary>
    Public Function GetAppSetting(ByVal strKey As String, ByVal blnAppSettings As Boolean) As String
        Dim objDoc As XmlDocument
        Dim objNode As XmlElement = loadSettings(objDoc).SelectSingleNode("add[@key='" & strKey & "']")
        If objNode Is Nothing Then Return ""
        Return objNode.GetAttribute("value")
    End Function

    ''' <summary>Sets the key, adding it when missing, and saves the file.</summary>
    Public Sub SetAppSetting(ByVal strKey As String, ByVal strValue As String, ByVal blnAppSettings As Boolean)
        Dim objDoc As XmlDocument
        Dim objSettings As XmlElement = loadSettings(objDoc)
        Dim objNode As XmlElement = objSettings.SelectSingleNode("add[@key='" & strKey & "']")
        If objNode Is Nothing Then
            objNode = objSettings.AppendChild(objDoc.CreateElement("add"))
            objNode.SetAttribute("key", strKey)
        End If
        objNode.SetAttribute("value", strValue)
        objDoc.Save(strFileName)
    End Sub

End Class
