Imports System.Configuration
Imports System.Reflection
Imports System.IO.IsolatedStorage
Imports System.Windows.Forms
Imports System.Security.Permissions

''' <summary>
''' Reads and writes appSettings entries in a per-user copy of the config under the roaming
''' application data folder, not in the file beside the executable.
''' </summary>
Public Class ConfigUtils

    Public Shared Function ReadSetting(ByVal key As String) As String
        Return ReadSettingKey(key)
    End Function

    Public Shared Function ReadSettingKey(ByVal key As String) As String
        Dim aDocument As System.Xml.XmlDocument = LoadConfigDocument()
        Dim appSettingsNode As System.Xml.XmlNode = aDocument.SelectSingleNode("//appSettings")
        Dim value As String

        If appSettingsNode Is Nothing Then
            Throw New InvalidOperationException("appSettings section not found in config file.")
        End If

        Try
            ' The key goes straight into the XPath text, so it must not contain a single quote.
            ' Only add elements directly under appSettings match, and the first match
            ' wins.
            Dim addElement As System.Xml.XmlElement = appSettingsNode.SelectSingleNode(String.Format("add[@key='{0}']", key))


            If Not addElement Is Nothing Then
                value = addElement.GetAttribute("value")
            Else
                ' A missing key gives Nothing, not an error.
                value = Nothing
            End If

        Catch e As Exception
            Throw
        End Try

        Return value
    End Function

    Public Shared Sub WriteSetting(ByVal key As String, ByVal value As String)
        Dim aDocument As System.Xml.XmlDocument = LoadConfigDocument()
        Dim appSettingsNode As System.Xml.XmlNode = aDocument.SelectSingleNode("//appSettings")

        If appSettingsNode Is Nothing Then
            Throw New InvalidOperationException("appSettings section not found in config file.")
        End If

        Try

            ' An unknown key is appended at the end of appSettings. Each call saves the whole
            ' file.
            Dim addElement As System.Xml.XmlElement = appSettingsNode.SelectSingleNode(String.Format("add[@key='{0}']", key))

            If Not addElement Is Nothing Then
                addElement.SetAttribute("value", value)
            Else
                addElement = aDocument.CreateElement("add")
                addElement.SetAttribute("key", key)
                addElement.SetAttribute("value", value)
                appSettingsNode.AppendChild(addElement)
            End If

            aDocument.Save(GetConfigFilePath())

        Catch e As Exception
            Throw
        End Try
    End Sub

    Public Shared Sub RemoveSetting(ByVal key As String)
        Dim aDocument As System.Xml.XmlDocument = LoadConfigDocument()
        Dim appSettingsNode As System.Xml.XmlNode = aDocument.SelectSingleNode("//appSettings")

        Try

            If appSettingsNode Is Nothing Then
                Throw New InvalidOperationException("appSettings section not found in config file.")
            End If

            ' The handler below reports a NullReferenceException as a key that does not exist. A
            ' missing appSettings section still throws InvalidOperationException.
            appSettingsNode.RemoveChild(appSettingsNode.SelectSingleNode(String.Format("add[@key='{0}']", key)))
            aDocument.Save(GetConfigFilePath())

        Catch e As System.NullReferenceException
            Throw New System.Exception(String.Format("The key {0} does not exist.", key), e)
        End Try
    End Sub

    Private Shared Function LoadConfigDocument() As System.Xml.XmlDocument
        Dim doc As System.Xml.XmlDocument = Nothing

        Try
            doc = New System.Xml.XmlDocument
            ' With no resolver, external DTDs and entities named in the file are not fetched
            ' during Load.
            doc.XmlResolver = Nothing

            ' An empty or malformed file fails here with an XmlException, which is not
            ' caught.
            doc.Load(GetConfigFilePath())

            Return doc

        Catch e As System.IO.FileNotFoundException
            Throw New Exception("No configuration file found.", e)
        End Try
    End Function

    Private Shared Function GetConfigFilePath() As String
        ' The folder is not created here. Copy and FileStream need it to exist already.
        Dim isoFilePath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\GalroVio"
        isoFilePath = IO.Path.Combine(isoFilePath, My.Application.Info.AssemblyName & ".config")

        'If the file does not exist in the isoFilePath we copy an
        'existing configuration file from the Application path. If nothing exists in the application
        'path then we create a minimal configuration file.
        If Not IO.File.Exists(isoFilePath) Then
            ' The file beside the executing assembly seeds the per-user copy once. Later edits
            ' reach only the copy.
            Dim installPath As String = Reflection.Assembly.GetExecutingAssembly.Location & ".config"

            'If no existing file exists to copy then we create a new minimal configuration file.
            If IO.File.Exists(installPath) Then
                'Copy the Existing file to the Isolated path.
                IO.File.Copy(installPath, isoFilePath, False)
            Else
                'Create a minimal config file with an empty appSettings section in the Isolated Storage Path
                Dim fs As New IO.FileStream(isoFilePath, IO.FileMode.Create)
                Dim writer As New IO.StreamWriter(fs)
                writer.Write("<?xml version=""1.0"" encoding=""utf-8""?><configuration><appSettings /></configuration>")
                writer.Close()
                fs.Close()
            End If
        End If

        Return isoFilePath
    End Function

   
End Class
