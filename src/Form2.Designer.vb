Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents File1 As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Drive1 As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
	Public WithEvents Dir1 As Microsoft.VisualBasic.Compatibility.VB6.DirListBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form2))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.File1 = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.Drive1 = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
        Me.Dir1 = New Microsoft.VisualBasic.Compatibility.VB6.DirListBox
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'Form2
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Text = "Укажите папку запускаемой программы"
        Me.ClientSize = New System.Drawing.Size(440, 227)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Icon = CType(resources.GetObject("Form2.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "Form2"
        '
        'File1
        '
        Me.File1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.File1.Size = New System.Drawing.Size(364, 62)
        Me.File1.Location = New System.Drawing.Point(24, 240)
        Me.File1.Pattern = "zenmetro-rasst.exe;Fund.exe;Zenmetro-RJS.EXE;tonnel.exe;spec.exe;Osadka.exe;kniga.exe;s" & _
            "vaya.exe;loads.exe;Zenmetro_calc.exe;wall.exe"
        Me.File1.TabIndex = 5
        Me.File1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.File1.Archive = True
        Me.File1.BackColor = System.Drawing.SystemColors.Window
        Me.File1.CausesValidation = True
        Me.File1.Enabled = True
        Me.File1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.File1.Hidden = False
        Me.File1.Cursor = System.Windows.Forms.Cursors.Default
        Me.File1.SelectionMode = System.Windows.Forms.SelectionMode.One
        Me.File1.Normal = True
        Me.File1.ReadOnly = True
        Me.File1.System = False
        Me.File1.TabStop = True
        Me.File1.TopIndex = 0
        Me.File1.Visible = True
        Me.File1.Name = "File1"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Frame1.Text = "Укажите папку запускаемой программы"
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.White
        Me.Frame1.Size = New System.Drawing.Size(427, 217)
        Me.Frame1.Location = New System.Drawing.Point(6, 3)
        Me.Frame1.TabIndex = 0
        Me.Frame1.Enabled = True
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Visible = True
        Me.Frame1.Name = "Frame1"
        '
        'Command2
        '
        Me.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command2.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Command2.Text = "Выход"
        Me.Command2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command2.Size = New System.Drawing.Size(139, 28)
        Me.Command2.Location = New System.Drawing.Point(279, 183)
        Me.Command2.TabIndex = 4
        Me.Command2.CausesValidation = True
        Me.Command2.Enabled = True
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.TabStop = True
        Me.Command2.Name = "Command2"
        '
        'Command1
        '
        Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Command1.Text = "Применить"
        Me.Command1.Enabled = False
        Me.Command1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Command1.Size = New System.Drawing.Size(268, 28)
        Me.Command1.Location = New System.Drawing.Point(9, 183)
        Me.Command1.TabIndex = 3
        Me.Command1.CausesValidation = True
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.TabStop = True
        Me.Command1.Name = "Command1"
        '
        'Drive1
        '
        Me.Drive1.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Drive1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Drive1.ForeColor = System.Drawing.Color.Black
        Me.Drive1.Size = New System.Drawing.Size(409, 22)
        Me.Drive1.Location = New System.Drawing.Point(9, 18)
        Me.Drive1.TabIndex = 2
        Me.Drive1.CausesValidation = True
        Me.Drive1.Enabled = True
        Me.Drive1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Drive1.TabStop = True
        Me.Drive1.Visible = True
        Me.Drive1.Name = "Drive1"
        '
        'Dir1
        '
        Me.Dir1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Dir1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Dir1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Dir1.Size = New System.Drawing.Size(409, 134)
        Me.Dir1.Location = New System.Drawing.Point(9, 45)
        Me.Dir1.TabIndex = 1
        Me.Dir1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Dir1.CausesValidation = True
        Me.Dir1.Enabled = True
        Me.Dir1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dir1.TabStop = True
        Me.Dir1.Visible = True
        Me.Dir1.Name = "Dir1"
        Me.Controls.Add(File1)
        Me.Controls.Add(Frame1)
        Me.Frame1.Controls.Add(Command2)
        Me.Frame1.Controls.Add(Command1)
        Me.Frame1.Controls.Add(Drive1)
        Me.Frame1.Controls.Add(Dir1)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
