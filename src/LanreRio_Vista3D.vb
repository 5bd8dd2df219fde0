' Runs Windows' winsat.exe from the System32 folder under SystemRoot with one of two fixed
' argument strings, one per button. Each click handler disables both buttons, runs winsat to
' completion, then enables them again. Because the run blocks inside the click handler, the
' buttons stay disabled for the whole run.
Imports System
Imports System.Windows.Forms
Imports System.IO
Imports System.Diagnostics
Imports Microsoft.Win32

Public Class LanreRio_Vista3D

    Private Sub LanreRio_Vista3D_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Returns Nothing. Called before a run starts so a second click cannot launch another winsat
    ''' while one is still running.
    ''' </summary>
    Public Function Vista3D_ButtonsDisable()
        Button_3D_Aurora.Enabled = False
        Button_3D_Bubbles.Enabled = False
        Return Nothing
    End Function

    Public Function Vista3D_ButtonsEnable()
        Button_3D_Aurora.Enabled = True
        Button_3D_Bubbles.Enabled = True
        Return Nothing
    End Function

    Private Function Vista_3D_Aurora()
        ' Any exception from starting or waiting is swallowed and the function returns Nothing, so
        ' the click handler still reaches Vista3D_ButtonsEnable.
        Try
            Dim file As String
            Dim Sys_Root As String = Environ("SystemRoot")
            Dim TDir As String = Sys_Root + "\System32"
            Dim Options As String = Nothing
            Options = "aurora"

            file = "winsat.exe "

            Dim p As New Process
            p.StartInfo.FileName = file
            p.StartInfo.WorkingDirectory = TDir
            p.StartInfo.Arguments = Options
            p.StartInfo.WindowStyle = ProcessWindowStyle.Minimized
            p.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            p.Start()
            ' Waits for winsat to exit while the form keeps painting and handling input, so the
            ' disabled buttons show and drop the clicks made while the demo runs.
            Do Until p.WaitForExit(100)
                Application.DoEvents()
            Loop
            ' Close releases the Process object's resources; the exit code is never read.
            p.Close()
        Catch ex As Exception
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same launch-and-wait sequence as Vista_3D_Aurora; only the Options string passed to winsat
    ''' differs.
    ''' </summary>
    Private Function Vista_3D_Bubbles()
        Try
            Dim file As String
            Dim Sys_Root As String = Environ("SystemRoot")
            Dim TDir As String = Sys_Root + "\System32"
            Dim Options As String = Nothing
            Options = "d3d -objs C(20) -texshader -totalobj 50"

            file = "winsat.exe "

            Dim p As New Process
            p.StartInfo.FileName = file
            p.StartInfo.WorkingDirectory = TDir
            p.StartInfo.Arguments = Options
            p.StartInfo.WindowStyle = ProcessWindowStyle.Minimized
            p.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            p.Start()
            Do Until p.WaitForExit(100)
                Application.DoEvents()
            Loop
            p.Close()
        Catch ex As Exception
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Order matters: the buttons are disabled before the blocking run and re-enabled only after
    ''' winsat exits or fails.
    ''' </summary>
    Private Sub Button_3D_Aurora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_3D_Aurora.Click
        Vista3D_ButtonsDisable()
        Vista_3D_Aurora()
        Vista3D_ButtonsEnable()
    End Sub

    Private Sub Button_3D_Bubbles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_3D_Bubbles.Click
        Vista3D_ButtonsDisable()
        Vista_3D_Bubbles()
        Vista3D_ButtonsEnable()
    End Sub

End Class
