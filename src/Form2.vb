' Lets the user browse drives and folders for files, then returns to Form1 either by writing "+"
' into its Text1 or by only showing it again.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Friend Class Form2
    Inherits System.Windows.Forms.Form
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        Me.Visible = False
        ' Only the marker "+" goes back; the chosen folder and file name are not passed.
        Form1.Text1.Text = "+"
        Form1.Visible = True
    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click

        Me.Visible = False
        Form1.Visible = True
    End Sub

    Private Sub Dir1_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Dir1.Change

        File1.Path = Dir1.Path
        File1.Refresh()
        ' The apply button is enabled only when the folder lists a file, and its caption names the
        ' first one.
        If File1.Items.Count > 0 Then
            Command1.Enabled = True
            Command1.Text = "Применить (" & File1.Items(0) & ")"
        Else
            Command1.Enabled = False
            Command1.Text = "Применить"
        End If
    End Sub

    Private Sub Drive1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Drive1.SelectedIndexChanged

        ' If the drive cannot be opened, the error jumps to the empty label, and Dir1 keeps its
        ' previous path.
        On Error GoTo DriveSwitchFailed
        Dir1.Path = Drive1.Drive
        Exit Sub
DriveSwitchFailed:
    End Sub
    Private Sub Form2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Sets the file list and button state for the starting folder.
        Dir1_Change(Dir1, New System.EventArgs())
    End Sub
End Class
