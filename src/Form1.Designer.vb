<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form1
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
	Public WithEvents Byte2 As System.Windows.Forms.TextBox
	Public WithEvents Byte1 As System.Windows.Forms.TextBox
	Public WithEvents Byte0 As System.Windows.Forms.TextBox
	Public WithEvents btnGetCount As System.Windows.Forms.Button
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents btnClose As System.Windows.Forms.Button
	Public WithEvents btnTransmit As System.Windows.Forms.Button
    Public WithEvents btnOpen As System.Windows.Forms.Button
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Byte2 = New System.Windows.Forms.TextBox
        Me.Byte1 = New System.Windows.Forms.TextBox
        Me.Byte0 = New System.Windows.Forms.TextBox
        Me.btnGetCount = New System.Windows.Forms.Button
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnTransmit = New System.Windows.Forms.Button
        Me.btnOpen = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'Form1
        '
        Me.Text = "Form1"
        Me.ClientSize = New System.Drawing.Size(451, 343)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "Form1"
        '
        'Byte2
        '
        Me.Byte2.AutoSize = False
        Me.Byte2.Size = New System.Drawing.Size(25, 19)
        Me.Byte2.Location = New System.Drawing.Point(56, 232)
        Me.Byte2.TabIndex = 9
        Me.Byte2.Text = "0"
        Me.Byte2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Byte2.AcceptsReturn = True
        Me.Byte2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Byte2.BackColor = System.Drawing.SystemColors.Window
        Me.Byte2.CausesValidation = True
        Me.Byte2.Enabled = True
        Me.Byte2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Byte2.HideSelection = True
        Me.Byte2.ReadOnly = False
        Me.Byte2.MaxLength = 0
        Me.Byte2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Byte2.MultiLine = False
        Me.Byte2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Byte2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Byte2.TabStop = True
        Me.Byte2.Visible = True
        Me.Byte2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Byte2.Name = "Byte2"
        '
        'Byte1
        '
        Me.Byte1.AutoSize = False
        Me.Byte1.Size = New System.Drawing.Size(25, 19)
        Me.Byte1.Location = New System.Drawing.Point(56, 200)
        Me.Byte1.TabIndex = 7
        Me.Byte1.Text = "0"
        Me.Byte1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Byte1.AcceptsReturn = True
        Me.Byte1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Byte1.BackColor = System.Drawing.SystemColors.Window
        Me.Byte1.CausesValidation = True
        Me.Byte1.Enabled = True
        Me.Byte1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Byte1.HideSelection = True
        Me.Byte1.ReadOnly = False
        Me.Byte1.MaxLength = 0
        Me.Byte1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Byte1.MultiLine = False
        Me.Byte1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Byte1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Byte1.TabStop = True
        Me.Byte1.Visible = True
        Me.Byte1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Byte1.Name = "Byte1"
        '
        'Byte0
        '
        Me.Byte0.AutoSize = False
        Me.Byte0.Size = New System.Drawing.Size(25, 19)
        Me.Byte0.Location = New System.Drawing.Point(56, 168)
        Me.Byte0.TabIndex = 5
        Me.Byte0.Text = "0"
        Me.Byte0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Byte0.AcceptsReturn = True
        Me.Byte0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Byte0.BackColor = System.Drawing.SystemColors.Window
        Me.Byte0.CausesValidation = True
        Me.Byte0.Enabled = True
        Me.Byte0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Byte0.HideSelection = True
        Me.Byte0.ReadOnly = False
        Me.Byte0.MaxLength = 0
        Me.Byte0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Byte0.MultiLine = False
        Me.Byte0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Byte0.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Byte0.TabStop = True
        Me.Byte0.Visible = True
        Me.Byte0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Byte0.Name = "Byte0"
        '
        'btnGetCount
        '
        Me.btnGetCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnGetCount.Text = "Get Count"
        Me.btnGetCount.Size = New System.Drawing.Size(73, 35)
        Me.btnGetCount.Location = New System.Drawing.Point(15, 21)
        Me.btnGetCount.TabIndex = 4
        Me.btnGetCount.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetCount.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetCount.CausesValidation = True
        Me.btnGetCount.Enabled = True
        Me.btnGetCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnGetCount.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnGetCount.TabStop = True
        Me.btnGetCount.Name = "btnGetCount"
        '
        'Text1
        '
        Me.Text1.AutoSize = False
        Me.Text1.Size = New System.Drawing.Size(327, 312)
        Me.Text1.Location = New System.Drawing.Point(115, 15)
        Me.Text1.Multiline = True
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text1.TabIndex = 3
        Me.Text1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.AcceptsReturn = True
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.CausesValidation = True
        Me.Text1.Enabled = True
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.HideSelection = True
        Me.Text1.ReadOnly = False
        Me.Text1.MaxLength = 0
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.TabStop = True
        Me.Text1.Visible = True
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text1.Name = "Text1"
        '
        'btnClose
        '
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClose.Text = "Close"
        Me.btnClose.Size = New System.Drawing.Size(72, 34)
        Me.btnClose.Location = New System.Drawing.Point(16, 296)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.CausesValidation = True
        Me.btnClose.Enabled = True
        Me.btnClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClose.TabStop = True
        Me.btnClose.Name = "btnClose"
        '
        'btnTransmit
        '
        Me.btnTransmit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnTransmit.Text = "Transmit"
        Me.btnTransmit.Size = New System.Drawing.Size(72, 30)
        Me.btnTransmit.Location = New System.Drawing.Point(15, 118)
        Me.btnTransmit.TabIndex = 1
        Me.btnTransmit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransmit.BackColor = System.Drawing.SystemColors.Control
        Me.btnTransmit.CausesValidation = True
        Me.btnTransmit.Enabled = True
        Me.btnTransmit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTransmit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTransmit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTransmit.TabStop = True
        Me.btnTransmit.Name = "btnTransmit"
        '
        'btnOpen
        '
        Me.btnOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOpen.Text = "Open"
        Me.btnOpen.Size = New System.Drawing.Size(73, 35)
        Me.btnOpen.Location = New System.Drawing.Point(14, 71)
        Me.btnOpen.TabIndex = 0
        Me.btnOpen.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpen.BackColor = System.Drawing.SystemColors.Control
        Me.btnOpen.CausesValidation = True
        Me.btnOpen.Enabled = True
        Me.btnOpen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOpen.TabStop = True
        Me.btnOpen.Name = "btnOpen"
        '
        'Label3
        '
        Me.Label3.Text = "Byte2"
        Me.Label3.Size = New System.Drawing.Size(33, 17)
        Me.Label3.Location = New System.Drawing.Point(16, 232)
        Me.Label3.TabIndex = 10
        Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Enabled = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.UseMnemonic = True
        Me.Label3.Visible = True
        Me.Label3.AutoSize = False
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        Me.Label2.Text = "Byte1"
        Me.Label2.Size = New System.Drawing.Size(33, 17)
        Me.Label2.Location = New System.Drawing.Point(16, 200)
        Me.Label2.TabIndex = 8
        Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Enabled = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.UseMnemonic = True
        Me.Label2.Visible = True
        Me.Label2.AutoSize = False
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        Me.Label1.Text = "Byte0"
        Me.Label1.Size = New System.Drawing.Size(33, 17)
        Me.Label1.Location = New System.Drawing.Point(16, 168)
        Me.Label1.TabIndex = 6
        Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Enabled = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.UseMnemonic = True
        Me.Label1.Visible = True
        Me.Label1.AutoSize = False
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Name = "Label1"
        '
        'Form1
        '
        Me.Controls.Add(Byte2)
        Me.Controls.Add(Byte1)
        Me.Controls.Add(Byte0)
        Me.Controls.Add(btnGetCount)
        Me.Controls.Add(Text1)
        Me.Controls.Add(btnClose)
        Me.Controls.Add(btnTransmit)
        Me.Controls.Add(btnOpen)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
