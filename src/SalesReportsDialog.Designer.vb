Partial Class SalesReportsDialog
    Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	' NOTE: The following procedure is required by the Windows Form Designer
	' It can be modified using the Windows Form Designer.  
	' Do not modify it using the code editor.
	Friend WithEvents Preview As System.Windows.Forms.Button
	Friend WithEvents Print As System.Windows.Forms.Button
	Friend WithEvents ReportToPrint As System.Windows.Forms.GroupBox
	Friend WithEvents EmployeeSalesByCountry As System.Windows.Forms.RadioButton
	Friend WithEvents SalesSummaries As System.Windows.Forms.RadioButton
	Friend WithEvents SalesByCategory As System.Windows.Forms.RadioButton
	Friend WithEvents SelectCategory As System.Windows.Forms.ListBox
	Friend WithEvents InstructionsLabel As System.Windows.Forms.Label
	Friend WithEvents Cancel As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SalesReportsDialog))
		Me.Preview = New System.Windows.Forms.Button
		Me.Print = New System.Windows.Forms.Button
		Me.ReportToPrint = New System.Windows.Forms.GroupBox
		Me.EmployeeSalesByCountry = New System.Windows.Forms.RadioButton
		Me.SalesSummaries = New System.Windows.Forms.RadioButton
		Me.SalesByCategory = New System.Windows.Forms.RadioButton
		Me.SelectCategory = New System.Windows.Forms.ListBox
		Me.InstructionsLabel = New System.Windows.Forms.Label
		Me.Cancel = New System.Windows.Forms.Button
		Me.ReportToPrint.SuspendLayout()
		Me.SuspendLayout()
		'
		'Preview
		'
		Me.Preview.Text = "Preview"
		Me.Preview.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Preview.BackColor = System.Drawing.SystemColors.Control
		Me.Preview.Cursor = System.Windows.Forms.Cursors.Default
		Me.Preview.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Preview.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Preview.Location = New System.Drawing.Point(269, 16)
		Me.Preview.Name = "Preview"
		Me.Preview.Size = New System.Drawing.Size(80, 24)
		Me.Preview.TabIndex = 201
		Me.Preview.TabStop = True
		Me.Preview.Visible = True
		'
		'Print
		'
		Me.Print.Text = "Print"
		Me.Print.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Print.BackColor = System.Drawing.SystemColors.Control
		Me.Print.Cursor = System.Windows.Forms.Cursors.Default
		Me.Print.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Print.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Print.Location = New System.Drawing.Point(269, 50)
		Me.Print.Name = "Print"
		Me.Print.Size = New System.Drawing.Size(80, 24)
		Me.Print.TabIndex = 202
		Me.Print.TabStop = True
		Me.Print.Visible = True
		'
		'ReportToPrint
		'
		Me.ReportToPrint.Controls.Add(Me.EmployeeSalesByCountry)
		Me.ReportToPrint.Controls.Add(Me.SalesSummaries)
		Me.ReportToPrint.Controls.Add(Me.SalesByCategory)
		Me.ReportToPrint.Controls.Add(Me.SelectCategory)
		Me.ReportToPrint.Controls.Add(Me.InstructionsLabel)
		Me.ReportToPrint.TabIndex = 203
		Me.ReportToPrint.Text = "Report to Print"
		Me.ReportToPrint.BackColor = System.Drawing.Color.FromArgb((CType(212, Byte)), (CType(208, Byte)), (CType(200, Byte)))
		Me.ReportToPrint.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.ReportToPrint.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ReportToPrint.Size = New System.Drawing.Size(226, 222)
		Me.ReportToPrint.Location = New System.Drawing.Point(29, 12)
		Me.ReportToPrint.Enabled = True
		Me.ReportToPrint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ReportToPrint.Cursor = System.Windows.Forms.Cursors.Default
		Me.ReportToPrint.Visible = True
		Me.ReportToPrint.Name = "ReportToPrint"
		'
		'EmployeeSalesByCountry
		'
		Me.EmployeeSalesByCountry.Text = "Employee Sales by Country"
		Me.EmployeeSalesByCountry.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.EmployeeSalesByCountry.BackColor = System.Drawing.SystemColors.Control
		Me.EmployeeSalesByCountry.Cursor = System.Windows.Forms.Cursors.Default
		Me.EmployeeSalesByCountry.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EmployeeSalesByCountry.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EmployeeSalesByCountry.Location = New System.Drawing.Point(19, 18)
		Me.EmployeeSalesByCountry.Name = "EmployeeSalesByCountry"
		Me.EmployeeSalesByCountry.Size = New System.Drawing.Size(175, 16)
		Me.EmployeeSalesByCountry.TabIndex = 204
		Me.EmployeeSalesByCountry.TabStop = True
		Me.EmployeeSalesByCountry.Visible = True
		'
		'SalesSummaries
		'
		Me.SalesSummaries.Text = "Sales Totals by Amount"
		Me.SalesSummaries.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.SalesSummaries.BackColor = System.Drawing.SystemColors.Control
		Me.SalesSummaries.Cursor = System.Windows.Forms.Cursors.Default
		Me.SalesSummaries.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SalesSummaries.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SalesSummaries.Location = New System.Drawing.Point(19, 42)
		Me.SalesSummaries.Name = "SalesSummaries"
		Me.SalesSummaries.Size = New System.Drawing.Size(158, 16)
		Me.SalesSummaries.TabIndex = 205
		Me.SalesSummaries.TabStop = True
		Me.SalesSummaries.Visible = True
		'
		'SalesByCategory
		'
		Me.SalesByCategory.Text = "Sales by Category"
		Me.SalesByCategory.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.SalesByCategory.BackColor = System.Drawing.SystemColors.Control
		Me.SalesByCategory.Cursor = System.Windows.Forms.Cursors.Default
		Me.SalesByCategory.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SalesByCategory.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SalesByCategory.Location = New System.Drawing.Point(19, 66)
		Me.SalesByCategory.Name = "SalesByCategory"
		Me.SalesByCategory.Size = New System.Drawing.Size(132, 16)
		Me.SalesByCategory.TabIndex = 206
		Me.SalesByCategory.TabStop = True
		Me.SalesByCategory.Visible = True
		'
		'SelectCategory
		'
		Me.SelectCategory.BackColor = System.Drawing.SystemColors.Control
		Me.SelectCategory.CausesValidation = True
		Me.SelectCategory.Cursor = System.Windows.Forms.Cursors.Default
		Me.SelectCategory.Enabled = True
		Me.SelectCategory.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SelectCategory.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.SelectCategory.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SelectCategory.IntegralHeight = True
		Me.SelectCategory.Location = New System.Drawing.Point(68, 149)
		Me.SelectCategory.Name = "SelectCategory"
		Me.SelectCategory.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SelectCategory.Size = New System.Drawing.Size(144, 71)
		Me.SelectCategory.Sorted = False
		Me.SelectCategory.TabIndex = 207
		Me.SelectCategory.TabStop = True
		Me.SelectCategory.Visible = True
		'
		'InstructionsLabel
		'
		Me.InstructionsLabel.TabIndex = 208
		Me.InstructionsLabel.Text = "To print only one category's sales, select a category in the list. To print all c" & _
			"ategories, make no selection."
		Me.InstructionsLabel.BackColor = System.Drawing.Color.Transparent
		Me.InstructionsLabel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.InstructionsLabel.Size = New System.Drawing.Size(182, 42)
		Me.InstructionsLabel.Location = New System.Drawing.Point(68, 104)
		Me.InstructionsLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.InstructionsLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.InstructionsLabel.Enabled = True
		Me.InstructionsLabel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.InstructionsLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.InstructionsLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InstructionsLabel.UseMnemonic = True
		Me.InstructionsLabel.Visible = True
		Me.InstructionsLabel.AutoSize = False
		Me.InstructionsLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.InstructionsLabel.Name = "InstructionsLabel"
		'
		'Cancel
		'
		Me.Cancel.Text = "Cancel"
		Me.Cancel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Cancel.BackColor = System.Drawing.SystemColors.Control
		Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cancel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Cancel.Location = New System.Drawing.Point(269, 93)
		Me.Cancel.Name = "Cancel"
		Me.Cancel.Size = New System.Drawing.Size(80, 24)
		Me.Cancel.TabIndex = 209
		Me.Cancel.TabStop = True
		Me.Cancel.Visible = True
		'
		'SalesReportsDialog
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(357, 285)
		Me.Controls.Add(Me.InstructionsLabel)
		Me.Controls.Add(Me.Preview)
		Me.Controls.Add(Me.Print)
		Me.Controls.Add(Me.ReportToPrint)
		Me.Controls.Add(Me.Cancel)
		Me.Name = "Sales Reports Dialog"
		Me.Text = "Sales Reports Dialog"
		Me.ReportToPrint.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
