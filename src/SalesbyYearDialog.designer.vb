Partial Public Class SalesbyYearDialog
   Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	Friend WithEvents BeginningDate_txt As System.Windows.Forms.TextBox
	Friend WithEvents BeginningDateLabel As System.Windows.Forms.Label
	Friend WithEvents EndingDate_txt As System.Windows.Forms.TextBox
	Friend WithEvents EndingDateLabel As System.Windows.Forms.Label
	Friend WithEvents ShowDetails As System.Windows.Forms.CheckBox
	Friend WithEvents ShowDetailsLabel As System.Windows.Forms.Label
	Friend WithEvents OK As System.Windows.Forms.Button
	Friend WithEvents Cancel As System.Windows.Forms.Button

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SalesbyYearDialog))
		Me.BeginningDate_txt = New System.Windows.Forms.TextBox
		Me.BeginningDateLabel = New System.Windows.Forms.Label
		Me.EndingDate_txt = New System.Windows.Forms.TextBox
		Me.EndingDateLabel = New System.Windows.Forms.Label
		Me.ShowDetails = New System.Windows.Forms.CheckBox
		Me.ShowDetailsLabel = New System.Windows.Forms.Label
		Me.OK = New System.Windows.Forms.Button
		Me.Cancel = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'BeginningDate_txt
		'
		Me.BeginningDate_txt.AutoSize = False
		Me.BeginningDate_txt.BackColor = System.Drawing.Color.White
		Me.BeginningDate_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BeginningDate_txt.Size = New System.Drawing.Size(67, 17)
		Me.BeginningDate_txt.AcceptsReturn = True
		Me.BeginningDate_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.BeginningDate_txt.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.BeginningDate_txt.CausesValidation = True
		Me.BeginningDate_txt.Enabled = True
		Me.BeginningDate_txt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BeginningDate_txt.HideSelection = True
		Me.BeginningDate_txt.ReadOnly = False
		Me.BeginningDate_txt.MaxLength = 0
		Me.BeginningDate_txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.BeginningDate_txt.Multiline = True
		Me.BeginningDate_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BeginningDate_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.BeginningDate_txt.TabStop = True
		Me.BeginningDate_txt.Visible = True
		Me.BeginningDate_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.BeginningDate_txt.Location = New System.Drawing.Point(154, 24)
		Me.BeginningDate_txt.Name = "BeginningDate_txt"
		Me.BeginningDate_txt.TabIndex = 201
		Me.BeginningDate_txt.Text = ""
		'
		'BeginningDateLabel
		'
		Me.BeginningDateLabel.TabIndex = 202
		Me.BeginningDateLabel.Text = "Enter beginning date:"
		Me.BeginningDateLabel.BackColor = System.Drawing.Color.Transparent
		Me.BeginningDateLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BeginningDateLabel.Size = New System.Drawing.Size(106, 16)
		Me.BeginningDateLabel.Location = New System.Drawing.Point(39, 24)
		Me.BeginningDateLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.BeginningDateLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.BeginningDateLabel.Enabled = True
		Me.BeginningDateLabel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BeginningDateLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.BeginningDateLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BeginningDateLabel.UseMnemonic = True
		Me.BeginningDateLabel.Visible = True
		Me.BeginningDateLabel.AutoSize = False
		Me.BeginningDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.BeginningDateLabel.Name = "BeginningDateLabel"
		'
		'EndingDate_txt
		'
		Me.EndingDate_txt.AutoSize = False
		Me.EndingDate_txt.BackColor = System.Drawing.Color.White
		Me.EndingDate_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EndingDate_txt.Size = New System.Drawing.Size(67, 17)
		Me.EndingDate_txt.AcceptsReturn = True
		Me.EndingDate_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.EndingDate_txt.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.EndingDate_txt.CausesValidation = True
		Me.EndingDate_txt.Enabled = True
		Me.EndingDate_txt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EndingDate_txt.HideSelection = True
		Me.EndingDate_txt.ReadOnly = False
		Me.EndingDate_txt.MaxLength = 0
		Me.EndingDate_txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EndingDate_txt.Multiline = True
		Me.EndingDate_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EndingDate_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.EndingDate_txt.TabStop = True
		Me.EndingDate_txt.Visible = True
		Me.EndingDate_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.EndingDate_txt.Location = New System.Drawing.Point(154, 50)
		Me.EndingDate_txt.Name = "EndingDate_txt"
		Me.EndingDate_txt.TabIndex = 203
		Me.EndingDate_txt.Text = ""
		'
		'EndingDateLabel
		'
		Me.EndingDateLabel.TabIndex = 204
		Me.EndingDateLabel.Text = "Enter ending date:"
		Me.EndingDateLabel.BackColor = System.Drawing.Color.Transparent
		Me.EndingDateLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EndingDateLabel.Size = New System.Drawing.Size(92, 16)
		Me.EndingDateLabel.Location = New System.Drawing.Point(53, 50)
		Me.EndingDateLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.EndingDateLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.EndingDateLabel.Enabled = True
		Me.EndingDateLabel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EndingDateLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.EndingDateLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EndingDateLabel.UseMnemonic = True
		Me.EndingDateLabel.Visible = True
		Me.EndingDateLabel.AutoSize = False
		Me.EndingDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.EndingDateLabel.Name = "EndingDateLabel"
		'
		'ShowDetails
		'
		Me.ShowDetails.CheckAlign = System.Drawing.ContentAlignment.TopLeft
		Me.ShowDetails.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.ShowDetails.Text = ""
		Me.ShowDetails.Appearance = System.Windows.Forms.Appearance.Normal
		Me.ShowDetails.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me.ShowDetails.BackColor = System.Drawing.SystemColors.Control
		Me.ShowDetails.CausesValidation = True
		Me.ShowDetails.Cursor = System.Windows.Forms.Cursors.Default
		Me.ShowDetails.Enabled = True
		Me.ShowDetails.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ShowDetails.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShowDetails.Location = New System.Drawing.Point(154, 76)
		Me.ShowDetails.Name = "ShowDetails"
		Me.ShowDetails.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowDetails.Size = New System.Drawing.Size(15, 24)
		Me.ShowDetails.TabIndex = 205
		Me.ShowDetails.TabStop = True
		Me.ShowDetails.Visible = True
		'
		'ShowDetailsLabel
		'
		Me.ShowDetailsLabel.TabIndex = 206
		Me.ShowDetailsLabel.Text = "Show details?"
		Me.ShowDetailsLabel.BackColor = System.Drawing.Color.Transparent
		Me.ShowDetailsLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShowDetailsLabel.Size = New System.Drawing.Size(71, 16)
		Me.ShowDetailsLabel.Location = New System.Drawing.Point(74, 73)
		Me.ShowDetailsLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.ShowDetailsLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.ShowDetailsLabel.Enabled = True
		Me.ShowDetailsLabel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ShowDetailsLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.ShowDetailsLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowDetailsLabel.UseMnemonic = True
		Me.ShowDetailsLabel.Visible = True
		Me.ShowDetailsLabel.AutoSize = False
		Me.ShowDetailsLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ShowDetailsLabel.Name = "ShowDetailsLabel"
		'
		'OK
		'
		Me.OK.Text = "OK"
		Me.OK.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.OK.BackColor = System.Drawing.SystemColors.Control
		Me.OK.Cursor = System.Windows.Forms.Cursors.Default
		Me.OK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OK.Location = New System.Drawing.Point(68, 104)
		Me.OK.Name = "OK"
		Me.OK.Size = New System.Drawing.Size(67, 24)
		Me.OK.TabIndex = 207
		Me.OK.TabStop = True
		Me.OK.Visible = True
		'
		'Cancel
		'
		Me.Cancel.Text = "Cancel"
		Me.Cancel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Cancel.BackColor = System.Drawing.SystemColors.Control
		Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Cancel.Location = New System.Drawing.Point(154, 104)
		Me.Cancel.Name = "Cancel"
		Me.Cancel.Size = New System.Drawing.Size(67, 24)
		Me.Cancel.TabIndex = 208
		Me.Cancel.TabStop = True
		Me.Cancel.Visible = True
		'
		'SalesbyYearDialog
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(268, 181)
		Me.Controls.Add(ShowDetailsLabel)
		Me.Controls.Add(EndingDateLabel)
		Me.Controls.Add(BeginningDateLabel)
		Me.Controls.Add(BeginningDate_txt)
		Me.Controls.Add(EndingDate_txt)
		Me.Controls.Add(ShowDetails)
		Me.Controls.Add(OK)
		Me.Controls.Add(Cancel)
		Me.Name = "Sales by Year Dialog"
		Me.Text = "Sales by Year Dialog"
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
