' Stand-in for Xceed Zip for .NET (Xceed.Zip / Xceed.FileSystem), which no package feed serves. It holds only
' the members ZipUtils.CreateSelfExtractingZip calls. No licence key is valid here: QuickZip.Zip always fails
' with a licence error, as the real library does with a key it refuses.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing

Namespace Xceed.Zip

    Public NotInheritable Class Licenser
        Public Shared Property LicenseKey As String

        ' Every key is refused.
        Friend Shared Sub CheckLicense(ByVal type As Type)
            Throw New LicenseException(type, Nothing, "The license key '" & LicenseKey & "' is not a valid Xceed Zip for .NET license key.")
        End Sub
    End Class

    Public NotInheritable Class QuickZip
        ''' <summary>
        ''' No archive and no self-extracting file are written here in any case, whereas the real
        ''' QuickZip.Zip, once licensed, writes the zip with the given prefix.
        ''' </summary>
        Public Shared Function Zip(ByVal zipFileName As String, ByVal password As String, ByVal overwriteFiles As Boolean, ByVal recursive As Boolean, ByVal preservePaths As Boolean, ByVal sfxPrefix As Sfx.XceedSfxPrefix, ByVal ParamArray filesToZip() As String) As Boolean
            Licenser.CheckLicense(GetType(QuickZip))
            Return False
        End Function
    End Class

    Namespace Sfx

        Public Enum DialogStrings
            DialogCaption
        End Enum

        Public Enum DialogMessages
            DialogText1
            DialogText2
            AlertText1
            AlertText2
        End Enum

        Public Enum ExistingFileBehavior
            Overwrite
        End Enum

        Public Class XceedSfxPrefix
            Private ReadOnly m_strings As New Dictionary(Of Global.Xceed.Zip.Sfx.DialogStrings, String)
            Private ReadOnly m_messages As New Dictionary(Of Global.Xceed.Zip.Sfx.DialogMessages, String)

            Public Sub New(ByVal sfxBinary As Global.Xceed.FileSystem.DiskFile)
                Me.SfxBinary = sfxBinary
            End Sub

            Public ReadOnly Property SfxBinary As Global.Xceed.FileSystem.DiskFile
            Public Property Icon As Icon
            Public Property ExistingFileBehavior As Global.Xceed.Zip.Sfx.ExistingFileBehavior

            Public Property DialogStrings(ByVal item As Global.Xceed.Zip.Sfx.DialogStrings) As String
                Get
                    Return m_strings(item)
                End Get
                Set(ByVal value As String)
                    m_strings(item) = value
                End Set
            End Property

            Public Property DialogMessages(ByVal item As Global.Xceed.Zip.Sfx.DialogMessages) As String
                Get
                    Return m_messages(item)
                End Get
                Set(ByVal value As String)
                    m_messages(item) = value
                End Set
            End Property
        End Class

    End Namespace

End Namespace

Namespace Xceed.FileSystem

    Public Class DiskFile
        Public Sub New(ByVal fullName As String)
            Me.FullName = fullName
        End Sub

        Public ReadOnly Property FullName As String
    End Class

End Namespace
