' Stand-in for the Windows Script Host shell object ("WScript.Shell", IWshRuntimeLibrary), which
' does not exist off Windows. DesktopShortcut.CheckShortcut creates it through CreateObject; only
' the members it calls exist. Save writes a small text file (in the form of a .desktop entry)
' holding the target, not a real Windows .lnk.

Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Global.IWshRuntimeLibrary

    ''' <summary>
    ''' Objet "WScript.Shell" : ne sait que créer des raccourcis.
    ''' </summary>
    <ProgId("WScript.Shell"), ComVisible(True)>
    Public Class WshShell

        ''' <summary>Raccourci (non encore écrit) vers le fichier PathLink.</summary>
        Public Function CreateShortcut(PathLink As String) As Object
            Return New WshShortcut(PathLink)
        End Function

    End Class

    ''' <summary>
    ''' Raccourci rendu par CreateShortcut ; Save l'écrit sur le disque.
    ''' </summary>
    <ComVisible(True)>
    Public Class WshShortcut

        Private ReadOnly _fullName As String

        Friend Sub New(PathLink As String)
            _fullName = PathLink
        End Sub

        Public Property TargetPath As String = ""
        Public Property WorkingDirectory As String = ""
        Public Property Description As String = ""

        Public Sub Save()
            Dim sb As New StringBuilder()
            sb.AppendLine("[Desktop Entry]")
            sb.AppendLine("Type=Application")
            sb.AppendLine("Name=" & Path.GetFileNameWithoutExtension(_fullName))
            sb.AppendLine("Comment=" & Description)
            sb.AppendLine("Exec=""" & TargetPath & """")
            sb.AppendLine("Path=" & WorkingDirectory)
            File.WriteAllText(_fullName, sb.ToString(), New UTF8Encoding(False))
        End Sub

    End Class

End Namespace
