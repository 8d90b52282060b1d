Imports System.IO
Imports System.Web.Hosting
Imports System.Xml.Linq

''' <summary>
''' The site's saved settings, a text value a key, kept in ~/App_Data/settings.xml, which the first
''' save makes. A key that was never saved reads as "".
''' </summary>
Public Class SettingsStore
    Private Shared ReadOnly FilePath As String = HostingEnvironment.MapPath("~/App_Data/settings.xml")
    Private Shared ReadOnly FileLock As New Object()

    Public Shared Function GetValue(ByVal key As String) As String
        SyncLock FileLock
            If Not File.Exists(FilePath) Then Return ""
            Dim setting As XElement = XElement.Load(FilePath).Elements("setting").FirstOrDefault(Function(s) s.@key = key)
            Return If(setting Is Nothing, "", setting.Value)
        End SyncLock
    End Function

    Public Shared Sub SetValue(ByVal key As String, ByVal value As String)
        SyncLock FileLock
            Dim settings As XElement = If(File.Exists(FilePath), XElement.Load(FilePath), New XElement("settings"))
            settings.Elements("setting").Where(Function(s) s.@key = key).Remove()
            settings.Add(New XElement("setting", New XAttribute("key", key), value))
            Directory.CreateDirectory(Path.GetDirectoryName(FilePath))
            settings.Save(FilePath)
        End SyncLock
    End Sub
End Class
