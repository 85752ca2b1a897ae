Partial Class Startup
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents GrayBox As System.Windows.Forms.Label
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents HideStartupForm As System.Windows.Forms.CheckBox
    Friend WithEvents HideStartupFormLabel As System.Windows.Forms.Label
    Friend WithEvents Logo As System.Windows.Forms.PictureBox
    Friend WithEvents Paragraph1 As System.Windows.Forms.Label
    Friend WithEvents Paragraph2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Line5 As System.Windows.Forms.Label
    Friend WithEvents lblFixPageLinks As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Startup))
        Me.GrayBox = New System.Windows.Forms.Label
        Me.OK = New System.Windows.Forms.Button
        Me.HideStartupForm = New System.Windows.Forms.CheckBox
        Me.HideStartupFormLabel = New System.Windows.Forms.Label
        Me.Logo = New System.Windows.Forms.PictureBox
        Me.Paragraph1 = New System.Windows.Forms.Label
        Me.Paragraph2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.lblFixPageLinks = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'GrayBox
        '
        Me.GrayBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrayBox.Name = "GrayBox"
        Me.GrayBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GrayBox.Size = New System.Drawing.Size(510, 368)
        Me.GrayBox.Location = New System.Drawing.Point(18, 8)
        Me.GrayBox.TabIndex = 200
        '
        'OK
        '
        Me.OK.Text = "OK"
        Me.OK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.OK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OK.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.Location = New System.Drawing.Point(452, 280)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(54, 24)
        Me.OK.TabIndex = 201
        Me.OK.TabStop = True
        Me.OK.Visible = True
        '
        'HideStartupForm
        '
        Me.HideStartupForm.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HideStartupForm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HideStartupForm.Text = ""
        Me.HideStartupForm.Appearance = System.Windows.Forms.Appearance.Normal
        Me.HideStartupForm.CheckState = System.Windows.Forms.CheckState.Unchecked
        Me.HideStartupForm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HideStartupForm.CausesValidation = True
        Me.HideStartupForm.Cursor = System.Windows.Forms.Cursors.Default
        Me.HideStartupForm.Enabled = True
        Me.HideStartupForm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HideStartupForm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HideStartupForm.Location = New System.Drawing.Point(260, 285)
        Me.HideStartupForm.Name = "HideStartupForm"
        Me.HideStartupForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HideStartupForm.Size = New System.Drawing.Size(15, 15)
        Me.HideStartupForm.TabIndex = 202
        Me.HideStartupForm.TabStop = True
        Me.HideStartupForm.Visible = True
        '
        'HideStartupFormLabel
        '
        Me.HideStartupFormLabel.TabIndex = 203
        Me.HideStartupFormLabel.Text = "Don't show this screen again."
        Me.HideStartupFormLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HideStartupFormLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HideStartupFormLabel.Size = New System.Drawing.Size(167, 18)
        Me.HideStartupFormLabel.Location = New System.Drawing.Point(276, 283)
        Me.HideStartupFormLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HideStartupFormLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HideStartupFormLabel.Enabled = True
        Me.HideStartupFormLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HideStartupFormLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.HideStartupFormLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HideStartupFormLabel.UseMnemonic = True
        Me.HideStartupFormLabel.Visible = True
        Me.HideStartupFormLabel.AutoSize = False
        Me.HideStartupFormLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HideStartupFormLabel.Name = "HideStartupFormLabel"
        '
        'Logo
        '
        Me.Logo.Location = New System.Drawing.Point(20, 24)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(278, 243)
        Me.Logo.TabIndex = 204
        Me.Logo.TabStop = False
        Me.Logo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Logo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Logo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Logo.Visible = True
        '
        'Paragraph1
        '
        Me.Paragraph1.TabIndex = 205
        Me.Paragraph1.Text = "Welcome to Northwind Traders, a sample database you can use to learn about Micro" & _
            "soft Access.   You can experiment with the data stored in  Northwind, and use the" & _
            " forms, reports, and  other database objects as models for  your own database."
        Me.Paragraph1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Paragraph1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paragraph1.Size = New System.Drawing.Size(294, 94)
        Me.Paragraph1.Location = New System.Drawing.Point(209, 25)
        Me.Paragraph1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Paragraph1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Paragraph1.Enabled = True
        Me.Paragraph1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Paragraph1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Paragraph1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Paragraph1.UseMnemonic = True
        Me.Paragraph1.Visible = True
        Me.Paragraph1.AutoSize = False
        Me.Paragraph1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Paragraph1.Name = "Paragraph1"
        '
        'Paragraph2
        '
        Me.Paragraph2.TabIndex = 206
        Me.Paragraph2.Text = "All the objects in Northwind are available  from the Database window, which will " & _
            " be displayed when you click OK. In the Database window, you can  display descr" & _
            "iptions of the  objects by clicking Details  on the View menu."
        Me.Paragraph2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Paragraph2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paragraph2.Size = New System.Drawing.Size(251, 106)
        Me.Paragraph2.Location = New System.Drawing.Point(252, 129)
        Me.Paragraph2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Paragraph2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Paragraph2.Enabled = True
        Me.Paragraph2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Paragraph2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Paragraph2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Paragraph2.UseMnemonic = True
        Me.Paragraph2.Visible = True
        Me.Paragraph2.AutoSize = False
        Me.Paragraph2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Paragraph2.Name = "Paragraph2"
        '
        'Label4
        '
        Me.Label4.TabIndex = 207
        Me.Label4.Text = "The names of companies, products, people, characters, and/or data mentioned herei" & _
            "n are fictitious and are in no way intended to represent any real individual, co" & _
            "mpany, product, or event, unless otherwise noted."
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Size = New System.Drawing.Size(394, 57)
        Me.Label4.Location = New System.Drawing.Point(68, 320)
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label4.Enabled = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.UseMnemonic = True
        Me.Label4.Visible = True
        Me.Label4.AutoSize = False
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label4.Name = "Label4"
        '
        'Line5
        '
        Me.Line5.TabIndex = 208
        Me.Line5.Text = ""
        Me.Line5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line5.Size = New System.Drawing.Size(479, 24)
        Me.Line5.Location = New System.Drawing.Point(30, 312)
        Me.Line5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Line5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Line5.Enabled = True
        Me.Line5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Line5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Line5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Line5.UseMnemonic = True
        Me.Line5.Visible = True
        Me.Line5.AutoSize = False
        Me.Line5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Line5.Name = "Line5"
        '
        'lblFixPageLinks
        '
        Me.lblFixPageLinks.TabIndex = 209
        Me.lblFixPageLinks.Text = "Fixing Data Access Page Links--Please Wait"
        Me.lblFixPageLinks.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblFixPageLinks.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFixPageLinks.Size = New System.Drawing.Size(250, 16)
        Me.lblFixPageLinks.Location = New System.Drawing.Point(253, 254)
        Me.lblFixPageLinks.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblFixPageLinks.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblFixPageLinks.Enabled = True
        Me.lblFixPageLinks.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFixPageLinks.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFixPageLinks.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFixPageLinks.UseMnemonic = True
        Me.lblFixPageLinks.Visible = True
        Me.lblFixPageLinks.AutoSize = False
        Me.lblFixPageLinks.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblFixPageLinks.Name = "lblFixPageLinks"
        '
        'Startup
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(524, 405)
        Me.Controls.Add(Me.lblFixPageLinks)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Paragraph2)
        Me.Controls.Add(Me.Paragraph1)
        Me.Controls.Add(Me.HideStartupFormLabel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.HideStartupForm)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.Logo)
        Me.Controls.Add(Me.GrayBox)
        Me.Name = "Startup"
        Me.Text = "Startup"
        Me.ResumeLayout(False)

    End Sub

End Class
