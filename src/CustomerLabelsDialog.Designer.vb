Partial Class CustomerLabelsDialog
    Inherits System.Windows.Forms.Form

#Region "windows form definitions"
    Friend WithEvents PrintLabelsFor As System.Windows.Forms.GroupBox
    Friend WithEvents AllCountries As System.Windows.Forms.RadioButton
    Friend WithEvents SpecificCountry As System.Windows.Forms.RadioButton
    Friend WithEvents SelectCountry As System.Windows.Forms.ComboBox
    Friend WithEvents Preview As System.Windows.Forms.Button
    Friend WithEvents Print As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
#End Region

#Region " windows form code"
    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomerLabelsDialog))
        Me.PrintLabelsFor = New System.Windows.Forms.GroupBox
        Me.AllCountries = New System.Windows.Forms.RadioButton
        Me.SpecificCountry = New System.Windows.Forms.RadioButton
        Me.SelectCountry = New System.Windows.Forms.ComboBox
        Me.Preview = New System.Windows.Forms.Button
        Me.Print = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.PrintLabelsFor.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintLabelsFor
        '
        Me.PrintLabelsFor.TabIndex = 201
        Me.PrintLabelsFor.Text = "Print Labels For:"
        Me.PrintLabelsFor.BackColor = System.Drawing.Color.FromArgb(CType(212, Byte), CType(208, Byte), CType(200, Byte))
        Me.PrintLabelsFor.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PrintLabelsFor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintLabelsFor.Size = New System.Drawing.Size(196, 20)
        Me.PrintLabelsFor.Location = New System.Drawing.Point(29, 12)
        Me.PrintLabelsFor.Enabled = True
        Me.PrintLabelsFor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrintLabelsFor.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintLabelsFor.Visible = True
        Me.PrintLabelsFor.Name = "PrintLabelsFor"
        '
        'AllCountries
        '
        Me.AllCountries.Text = "All Countries"
        Me.AllCountries.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AllCountries.BackColor = System.Drawing.SystemColors.Control
        Me.AllCountries.Cursor = System.Windows.Forms.Cursors.Default
        Me.AllCountries.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AllCountries.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllCountries.Location = New System.Drawing.Point(10, 18)
        Me.AllCountries.Name = "AllCountries"
        Me.AllCountries.Size = New System.Drawing.Size(105, 16)
        Me.AllCountries.TabIndex = 202
        Me.AllCountries.TabStop = True
        Me.AllCountries.Visible = True
        '
        'SpecificCountry
        '
        Me.SpecificCountry.Text = "Specific Country"
        Me.SpecificCountry.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SpecificCountry.BackColor = System.Drawing.SystemColors.Control
        Me.SpecificCountry.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpecificCountry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SpecificCountry.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecificCountry.Location = New System.Drawing.Point(10, 42)
        Me.SpecificCountry.Name = "SpecificCountry"
        Me.SpecificCountry.Size = New System.Drawing.Size(124, 16)
        Me.SpecificCountry.TabIndex = 203
        Me.SpecificCountry.TabStop = True
        Me.SpecificCountry.Visible = True
        '
        'SelectCountry
        '
        Me.SelectCountry.BackColor = System.Drawing.Color.White
        Me.SelectCountry.CausesValidation = True
        Me.SelectCountry.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.SelectCountry.Enabled = True
        Me.SelectCountry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SelectCountry.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelectCountry.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectCountry.IntegralHeight = True
        Me.SelectCountry.Location = New System.Drawing.Point(58, 80)
        Me.SelectCountry.Name = "SelectCountry"
        Me.SelectCountry.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SelectCountry.Size = New System.Drawing.Size(153, 24)
        Me.SelectCountry.Sorted = False
        Me.SelectCountry.TabIndex = 204
        Me.SelectCountry.TabStop = True
        Me.SelectCountry.Visible = True
        '
        'Preview
        '
        Me.Preview.Text = "Preview"
        Me.Preview.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Preview.BackColor = System.Drawing.SystemColors.Control
        Me.Preview.Cursor = System.Windows.Forms.Cursors.Default
        Me.Preview.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Preview.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Preview.Location = New System.Drawing.Point(240, 16)
        Me.Preview.Name = "Preview"
        Me.Preview.Size = New System.Drawing.Size(80, 24)
        Me.Preview.TabIndex = 205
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
        Me.Print.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.Location = New System.Drawing.Point(240, 48)
        Me.Print.Name = "Print"
        Me.Print.Size = New System.Drawing.Size(80, 24)
        Me.Print.TabIndex = 206
        Me.Print.TabStop = True
        Me.Print.Visible = True
        '
        'Cancel
        '
        Me.Cancel.Text = "Cancel"
        Me.Cancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel.Location = New System.Drawing.Point(240, 88)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(80, 24)
        Me.Cancel.TabIndex = 207
        Me.Cancel.TabStop = True
        Me.Cancel.Visible = True
        '
        'CustomerLabelsDialog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(326, 173)
        Me.Controls.Add(Me.PrintLabelsFor)
        Me.Controls.Add(Me.AllCountries)
        Me.Controls.Add(Me.SpecificCountry)
        Me.Controls.Add(Me.SelectCountry)
        Me.Controls.Add(Me.Preview)
        Me.Controls.Add(Me.Print)
        Me.Controls.Add(Me.Cancel)
        Me.Name = "Customer Labels Dialog"
        Me.Text = "Customer Labels Dialog"
        Me.PrintLabelsFor.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
