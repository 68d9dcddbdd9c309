Imports System.Windows.Forms

''' <summary>
''' Stand-in for CalvavioFramework.exe, the main program that the launcher hands over to: a window
''' titled "Calvavio Start" that shows the command line and working folder it was started with.
''' </summary>
Public Class frmMain
    Inherits Form

    Public Sub New()
        Me.Text = "Calvavio Start"
        Dim info As New Label()
        info.Dock = DockStyle.Fill
        info.Text = "Command line: " & Environment.CommandLine & vbNewLine & "Working folder: " & Environment.CurrentDirectory
        Me.Controls.Add(info)
    End Sub

    <STAThread()>
    Public Shared Sub Main()
        Application.Run(New frmMain())
    End Sub

End Class
