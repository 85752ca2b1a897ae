Option Strict On
Option Explicit On 

Partial Public Class CustomerPhoneList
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
    Friend WithEvents ContactLabel As System.Windows.Forms.Label
    Friend WithEvents CompanyNameLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents FaxLabel As System.Windows.Forms.Label
    Friend WithEvents xdetail_ As System.Windows.Forms.DataGrid
    Friend WithEvents CompanyNameFilters As System.Windows.Forms.GroupBox
    Friend WithEvents A As System.Windows.Forms.RadioButton
    Friend WithEvents B As System.Windows.Forms.RadioButton
    Friend WithEvents C As System.Windows.Forms.RadioButton
    Friend WithEvents D As System.Windows.Forms.RadioButton
    Friend WithEvents E As System.Windows.Forms.RadioButton
    Friend WithEvents F As System.Windows.Forms.RadioButton
    Friend WithEvents G As System.Windows.Forms.RadioButton
    Friend WithEvents H As System.Windows.Forms.RadioButton
    Friend WithEvents I As System.Windows.Forms.RadioButton
    Friend WithEvents J As System.Windows.Forms.RadioButton
    Friend WithEvents K As System.Windows.Forms.RadioButton
    Friend WithEvents L As System.Windows.Forms.RadioButton
    Friend WithEvents M As System.Windows.Forms.RadioButton
    Friend WithEvents N As System.Windows.Forms.RadioButton
    Friend WithEvents O As System.Windows.Forms.RadioButton
    Friend WithEvents P As System.Windows.Forms.RadioButton
    Friend WithEvents Q As System.Windows.Forms.RadioButton
    Friend WithEvents R As System.Windows.Forms.RadioButton
    Friend WithEvents S As System.Windows.Forms.RadioButton
    Friend WithEvents T As System.Windows.Forms.RadioButton
    Friend WithEvents U As System.Windows.Forms.RadioButton
    Friend WithEvents V As System.Windows.Forms.RadioButton
    Friend WithEvents W As System.Windows.Forms.RadioButton
    Friend WithEvents X As System.Windows.Forms.RadioButton
    Friend WithEvents Y As System.Windows.Forms.RadioButton
    Friend WithEvents Z As System.Windows.Forms.RadioButton
    Friend WithEvents All As System.Windows.Forms.RadioButton
    Friend WithEvents FormHeader_ As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomerPhoneList))
        Me.ContactLabel = New System.Windows.Forms.Label()
        Me.CompanyNameLabel = New System.Windows.Forms.Label()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.FaxLabel = New System.Windows.Forms.Label()
        Me.xdetail_ = New System.Windows.Forms.DataGrid()
        Me.CompanyNameFilters = New System.Windows.Forms.GroupBox()
        Me.A = New System.Windows.Forms.RadioButton()
        Me.B = New System.Windows.Forms.RadioButton()
        Me.C = New System.Windows.Forms.RadioButton()
        Me.D = New System.Windows.Forms.RadioButton()
        Me.E = New System.Windows.Forms.RadioButton()
        Me.F = New System.Windows.Forms.RadioButton()
        Me.G = New System.Windows.Forms.RadioButton()
        Me.H = New System.Windows.Forms.RadioButton()
        Me.I = New System.Windows.Forms.RadioButton()
        Me.J = New System.Windows.Forms.RadioButton()
        Me.K = New System.Windows.Forms.RadioButton()
        Me.L = New System.Windows.Forms.RadioButton()
        Me.M = New System.Windows.Forms.RadioButton()
        Me.N = New System.Windows.Forms.RadioButton()
        Me.O = New System.Windows.Forms.RadioButton()
        Me.P = New System.Windows.Forms.RadioButton()
        Me.Q = New System.Windows.Forms.RadioButton()
        Me.R = New System.Windows.Forms.RadioButton()
        Me.S = New System.Windows.Forms.RadioButton()
        Me.T = New System.Windows.Forms.RadioButton()
        Me.U = New System.Windows.Forms.RadioButton()
        Me.V = New System.Windows.Forms.RadioButton()
        Me.W = New System.Windows.Forms.RadioButton()
        Me.X = New System.Windows.Forms.RadioButton()
        Me.Y = New System.Windows.Forms.RadioButton()
        Me.Z = New System.Windows.Forms.RadioButton()
        Me.All = New System.Windows.Forms.RadioButton()
        Me.FormHeader_ = New System.Windows.Forms.Label()
        Me.CompanyNameFilters.SuspendLayout()
        '
        'FormHeader_
        '
        Me.FormHeader_.TabIndex = 199
        Me.FormHeader_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FormHeader_.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.FormHeader_.Location = New System.Drawing.Point(1, 0)
        Me.FormHeader_.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.FormHeader_.Size = New System.Drawing.Size(576, 24)
        Me.FormHeader_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'ContactLabel
        '
        Me.ContactLabel.TabIndex = 201
        Me.ContactLabel.Text = "Contact:"
        Me.ContactLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ContactLabel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactLabel.Size = New System.Drawing.Size(50, 17)
        Me.ContactLabel.Location = New System.Drawing.Point(221, 5)
        Me.ContactLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ContactLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ContactLabel.Enabled = True
        Me.ContactLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ContactLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ContactLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ContactLabel.UseMnemonic = True
        Me.ContactLabel.Visible = True
        Me.ContactLabel.AutoSize = False
        Me.ContactLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ContactLabel.Name = "ContactLabel"
        '
        'CompanyNameLabel
        '
        Me.CompanyNameLabel.TabIndex = 202
        Me.CompanyNameLabel.Text = "Company Name:"
        Me.CompanyNameLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.CompanyNameLabel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyNameLabel.Size = New System.Drawing.Size(94, 17)
        Me.CompanyNameLabel.Location = New System.Drawing.Point(29, 5)
        Me.CompanyNameLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CompanyNameLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CompanyNameLabel.Enabled = True
        Me.CompanyNameLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CompanyNameLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CompanyNameLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CompanyNameLabel.UseMnemonic = True
        Me.CompanyNameLabel.Visible = True
        Me.CompanyNameLabel.AutoSize = False
        Me.CompanyNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CompanyNameLabel.Name = "CompanyNameLabel"
        '
        'PhoneLabel
        '
        Me.PhoneLabel.TabIndex = 203
        Me.PhoneLabel.Text = "Phone:"
        Me.PhoneLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PhoneLabel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.Size = New System.Drawing.Size(43, 17)
        Me.PhoneLabel.Location = New System.Drawing.Point(355, 5)
        Me.PhoneLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhoneLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PhoneLabel.Enabled = True
        Me.PhoneLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PhoneLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PhoneLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PhoneLabel.UseMnemonic = True
        Me.PhoneLabel.Visible = True
        Me.PhoneLabel.AutoSize = False
        Me.PhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PhoneLabel.Name = "PhoneLabel"
        '
        'FaxLabel
        '
        Me.FaxLabel.TabIndex = 204
        Me.FaxLabel.Text = "Fax:"
        Me.FaxLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.FaxLabel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxLabel.Size = New System.Drawing.Size(26, 17)
        Me.FaxLabel.Location = New System.Drawing.Point(471, 5)
        Me.FaxLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FaxLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.FaxLabel.Enabled = True
        Me.FaxLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FaxLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FaxLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FaxLabel.UseMnemonic = True
        Me.FaxLabel.Visible = True
        Me.FaxLabel.AutoSize = False
        Me.FaxLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FaxLabel.Name = "FaxLabel"
        '
        'xdetail_
        '
        Me.xdetail_.DataMember = ""
        Me.xdetail_.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.xdetail_.Location = New System.Drawing.Point(19, 90)
        Me.xdetail_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.xdetail_.Size = New System.Drawing.Size(545, 270)
        Me.xdetail_.Name = "xdetail_"
        Me.xdetail_.TabIndex = 208
        '
        'CompanyNameFilters
        '
        Me.CompanyNameFilters.Controls.Add(Me.A)
        Me.CompanyNameFilters.Controls.Add(Me.B)
        Me.CompanyNameFilters.Controls.Add(Me.C)
        Me.CompanyNameFilters.Controls.Add(Me.D)
        Me.CompanyNameFilters.Controls.Add(Me.E)
        Me.CompanyNameFilters.Controls.Add(Me.F)
        Me.CompanyNameFilters.Controls.Add(Me.G)
        Me.CompanyNameFilters.Controls.Add(Me.H)
        Me.CompanyNameFilters.Controls.Add(Me.I)
        Me.CompanyNameFilters.Controls.Add(Me.J)
        Me.CompanyNameFilters.Controls.Add(Me.K)
        Me.CompanyNameFilters.Controls.Add(Me.L)
        Me.CompanyNameFilters.Controls.Add(Me.M)
        Me.CompanyNameFilters.Controls.Add(Me.N)
        Me.CompanyNameFilters.Controls.Add(Me.O)
        Me.CompanyNameFilters.Controls.Add(Me.P)
        Me.CompanyNameFilters.Controls.Add(Me.Q)
        Me.CompanyNameFilters.Controls.Add(Me.R)
        Me.CompanyNameFilters.Controls.Add(Me.S)
        Me.CompanyNameFilters.Controls.Add(Me.T)
        Me.CompanyNameFilters.Controls.Add(Me.U)
        Me.CompanyNameFilters.Controls.Add(Me.V)
        Me.CompanyNameFilters.Controls.Add(Me.W)
        Me.CompanyNameFilters.Controls.Add(Me.X)
        Me.CompanyNameFilters.Controls.Add(Me.Y)
        Me.CompanyNameFilters.Controls.Add(Me.Z)
        Me.CompanyNameFilters.Controls.Add(Me.All)
        Me.CompanyNameFilters.TabIndex = 209
        Me.CompanyNameFilters.Text = ""
        Me.CompanyNameFilters.BackColor = System.Drawing.SystemColors.Control
        Me.CompanyNameFilters.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CompanyNameFilters.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyNameFilters.Size = New System.Drawing.Size(566, 39)
        Me.CompanyNameFilters.Location = New System.Drawing.Point(14, 48)
        Me.CompanyNameFilters.Enabled = True
        Me.CompanyNameFilters.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CompanyNameFilters.Cursor = System.Windows.Forms.Cursors.Default
        Me.CompanyNameFilters.Visible = True
        Me.CompanyNameFilters.Name = "CompanyNameFilters"
        '
        'A
        '
        Me.A.Text = "A"
        Me.A.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A.BackColor = System.Drawing.SystemColors.Control
        Me.A.Cursor = System.Windows.Forms.Cursors.Default
        Me.A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A.Location = New System.Drawing.Point(22, 11)
        Me.A.Name = "A"
        Me.A.Size = New System.Drawing.Size(17, 24)
        Me.A.TabIndex = 210
        Me.A.TabStop = True
        Me.A.Visible = True
        '
        'B
        '
        Me.B.Text = "B"
        Me.B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.B.BackColor = System.Drawing.SystemColors.Control
        Me.B.Cursor = System.Windows.Forms.Cursors.Default
        Me.B.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B.Location = New System.Drawing.Point(41, 11)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(17, 24)
        Me.B.TabIndex = 211
        Me.B.TabStop = True
        Me.B.Visible = True
        '
        'C
        '
        Me.C.Text = "C"
        Me.C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.C.BackColor = System.Drawing.SystemColors.Control
        Me.C.Cursor = System.Windows.Forms.Cursors.Default
        Me.C.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C.Location = New System.Drawing.Point(60, 11)
        Me.C.Name = "C"
        Me.C.Size = New System.Drawing.Size(17, 24)
        Me.C.TabIndex = 212
        Me.C.TabStop = True
        Me.C.Visible = True
        '
        'D
        '
        Me.D.Text = "D"
        Me.D.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.D.BackColor = System.Drawing.SystemColors.Control
        Me.D.Cursor = System.Windows.Forms.Cursors.Default
        Me.D.ForeColor = System.Drawing.SystemColors.ControlText
        Me.D.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D.Location = New System.Drawing.Point(80, 11)
        Me.D.Name = "D"
        Me.D.Size = New System.Drawing.Size(17, 24)
        Me.D.TabIndex = 213
        Me.D.TabStop = True
        Me.D.Visible = True
        '
        'E
        '
        Me.E.Text = "E"
        Me.E.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.E.BackColor = System.Drawing.SystemColors.Control
        Me.E.Cursor = System.Windows.Forms.Cursors.Default
        Me.E.ForeColor = System.Drawing.SystemColors.ControlText
        Me.E.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E.Location = New System.Drawing.Point(100, 11)
        Me.E.Name = "E"
        Me.E.Size = New System.Drawing.Size(17, 24)
        Me.E.TabIndex = 214
        Me.E.TabStop = True
        Me.E.Visible = True
        '
        'F
        '
        Me.F.Text = "F"
        Me.F.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F.BackColor = System.Drawing.SystemColors.Control
        Me.F.Cursor = System.Windows.Forms.Cursors.Default
        Me.F.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F.Location = New System.Drawing.Point(119, 11)
        Me.F.Name = "F"
        Me.F.Size = New System.Drawing.Size(17, 24)
        Me.F.TabIndex = 215
        Me.F.TabStop = True
        Me.F.Visible = True
        '
        'G
        '
        Me.G.Text = "G"
        Me.G.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.G.BackColor = System.Drawing.SystemColors.Control
        Me.G.Cursor = System.Windows.Forms.Cursors.Default
        Me.G.ForeColor = System.Drawing.SystemColors.ControlText
        Me.G.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G.Location = New System.Drawing.Point(138, 11)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(17, 24)
        Me.G.TabIndex = 216
        Me.G.TabStop = True
        Me.G.Visible = True
        '
        'H
        '
        Me.H.Text = "H"
        Me.H.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.H.BackColor = System.Drawing.SystemColors.Control
        Me.H.Cursor = System.Windows.Forms.Cursors.Default
        Me.H.ForeColor = System.Drawing.SystemColors.ControlText
        Me.H.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H.Location = New System.Drawing.Point(157, 11)
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(17, 24)
        Me.H.TabIndex = 217
        Me.H.TabStop = True
        Me.H.Visible = True
        '
        'I
        '
        Me.I.Text = "I"
        Me.I.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.I.BackColor = System.Drawing.SystemColors.Control
        Me.I.Cursor = System.Windows.Forms.Cursors.Default
        Me.I.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I.Location = New System.Drawing.Point(177, 11)
        Me.I.Name = "I"
        Me.I.Size = New System.Drawing.Size(17, 24)
        Me.I.TabIndex = 218
        Me.I.TabStop = True
        Me.I.Visible = True
        '
        'J
        '
        Me.J.Text = "J"
        Me.J.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.J.BackColor = System.Drawing.SystemColors.Control
        Me.J.Cursor = System.Windows.Forms.Cursors.Default
        Me.J.ForeColor = System.Drawing.SystemColors.ControlText
        Me.J.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J.Location = New System.Drawing.Point(197, 11)
        Me.J.Name = "J"
        Me.J.Size = New System.Drawing.Size(17, 24)
        Me.J.TabIndex = 219
        Me.J.TabStop = True
        Me.J.Visible = True
        '
        'K
        '
        Me.K.Text = "K"
        Me.K.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.K.BackColor = System.Drawing.SystemColors.Control
        Me.K.Cursor = System.Windows.Forms.Cursors.Default
        Me.K.ForeColor = System.Drawing.SystemColors.ControlText
        Me.K.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K.Location = New System.Drawing.Point(216, 11)
        Me.K.Name = "K"
        Me.K.Size = New System.Drawing.Size(17, 24)
        Me.K.TabIndex = 220
        Me.K.TabStop = True
        Me.K.Visible = True
        '
        'L
        '
        Me.L.Text = "L"
        Me.L.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.L.BackColor = System.Drawing.SystemColors.Control
        Me.L.Cursor = System.Windows.Forms.Cursors.Default
        Me.L.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L.Location = New System.Drawing.Point(235, 11)
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(17, 24)
        Me.L.TabIndex = 221
        Me.L.TabStop = True
        Me.L.Visible = True
        '
        'M
        '
        Me.M.Text = "M"
        Me.M.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M.BackColor = System.Drawing.SystemColors.Control
        Me.M.Cursor = System.Windows.Forms.Cursors.Default
        Me.M.ForeColor = System.Drawing.SystemColors.ControlText
        Me.M.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M.Location = New System.Drawing.Point(254, 11)
        Me.M.Name = "M"
        Me.M.Size = New System.Drawing.Size(20, 24)
        Me.M.TabIndex = 222
        Me.M.TabStop = True
        Me.M.Visible = True
        '
        'N
        '
        Me.N.Text = "N"
        Me.N.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.N.BackColor = System.Drawing.SystemColors.Control
        Me.N.Cursor = System.Windows.Forms.Cursors.Default
        Me.N.ForeColor = System.Drawing.SystemColors.ControlText
        Me.N.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N.Location = New System.Drawing.Point(276, 11)
        Me.N.Name = "N"
        Me.N.Size = New System.Drawing.Size(17, 24)
        Me.N.TabIndex = 223
        Me.N.TabStop = True
        Me.N.Visible = True
        '
        'O
        '
        Me.O.Text = "O"
        Me.O.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.O.BackColor = System.Drawing.SystemColors.Control
        Me.O.Cursor = System.Windows.Forms.Cursors.Default
        Me.O.ForeColor = System.Drawing.SystemColors.ControlText
        Me.O.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O.Location = New System.Drawing.Point(295, 11)
        Me.O.Name = "O"
        Me.O.Size = New System.Drawing.Size(17, 24)
        Me.O.TabIndex = 224
        Me.O.TabStop = True
        Me.O.Visible = True
        '
        'P
        '
        Me.P.Text = "P"
        Me.P.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.P.BackColor = System.Drawing.SystemColors.Control
        Me.P.Cursor = System.Windows.Forms.Cursors.Default
        Me.P.ForeColor = System.Drawing.SystemColors.ControlText
        Me.P.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P.Location = New System.Drawing.Point(314, 11)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(17, 24)
        Me.P.TabIndex = 225
        Me.P.TabStop = True
        Me.P.Visible = True
        '
        'Q
        '
        Me.Q.Text = "Q"
        Me.Q.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Q.BackColor = System.Drawing.SystemColors.Control
        Me.Q.Cursor = System.Windows.Forms.Cursors.Default
        Me.Q.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Q.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q.Location = New System.Drawing.Point(333, 11)
        Me.Q.Name = "Q"
        Me.Q.Size = New System.Drawing.Size(17, 24)
        Me.Q.TabIndex = 226
        Me.Q.TabStop = True
        Me.Q.Visible = True
        '
        'R
        '
        Me.R.Text = "R"
        Me.R.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.R.BackColor = System.Drawing.SystemColors.Control
        Me.R.Cursor = System.Windows.Forms.Cursors.Default
        Me.R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.R.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R.Location = New System.Drawing.Point(352, 11)
        Me.R.Name = "R"
        Me.R.Size = New System.Drawing.Size(17, 24)
        Me.R.TabIndex = 227
        Me.R.TabStop = True
        Me.R.Visible = True
        '
        'S
        '
        Me.S.Text = "S"
        Me.S.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.S.BackColor = System.Drawing.SystemColors.Control
        Me.S.Cursor = System.Windows.Forms.Cursors.Default
        Me.S.ForeColor = System.Drawing.SystemColors.ControlText
        Me.S.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S.Location = New System.Drawing.Point(371, 11)
        Me.S.Name = "S"
        Me.S.Size = New System.Drawing.Size(17, 24)
        Me.S.TabIndex = 228
        Me.S.TabStop = True
        Me.S.Visible = True
        '
        'T
        '
        Me.T.Text = "T"
        Me.T.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.T.BackColor = System.Drawing.SystemColors.Control
        Me.T.Cursor = System.Windows.Forms.Cursors.Default
        Me.T.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T.Location = New System.Drawing.Point(390, 11)
        Me.T.Name = "T"
        Me.T.Size = New System.Drawing.Size(17, 24)
        Me.T.TabIndex = 229
        Me.T.TabStop = True
        Me.T.Visible = True
        '
        'U
        '
        Me.U.Text = "U"
        Me.U.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.U.BackColor = System.Drawing.SystemColors.Control
        Me.U.Cursor = System.Windows.Forms.Cursors.Default
        Me.U.ForeColor = System.Drawing.SystemColors.ControlText
        Me.U.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U.Location = New System.Drawing.Point(409, 11)
        Me.U.Name = "U"
        Me.U.Size = New System.Drawing.Size(17, 24)
        Me.U.TabIndex = 230
        Me.U.TabStop = True
        Me.U.Visible = True
        '
        'V
        '
        Me.V.Text = "V"
        Me.V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.V.BackColor = System.Drawing.SystemColors.Control
        Me.V.Cursor = System.Windows.Forms.Cursors.Default
        Me.V.ForeColor = System.Drawing.SystemColors.ControlText
        Me.V.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V.Location = New System.Drawing.Point(428, 11)
        Me.V.Name = "V"
        Me.V.Size = New System.Drawing.Size(17, 24)
        Me.V.TabIndex = 231
        Me.V.TabStop = True
        Me.V.Visible = True
        '
        'W
        '
        Me.W.Text = "W"
        Me.W.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.W.BackColor = System.Drawing.SystemColors.Control
        Me.W.Cursor = System.Windows.Forms.Cursors.Default
        Me.W.ForeColor = System.Drawing.SystemColors.ControlText
        Me.W.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W.Location = New System.Drawing.Point(447, 11)
        Me.W.Name = "W"
        Me.W.Size = New System.Drawing.Size(23, 24)
        Me.W.TabIndex = 232
        Me.W.TabStop = True
        Me.W.Visible = True
        '
        'X
        '
        Me.X.Text = "X"
        Me.X.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.X.BackColor = System.Drawing.SystemColors.Control
        Me.X.Cursor = System.Windows.Forms.Cursors.Default
        Me.X.ForeColor = System.Drawing.SystemColors.ControlText
        Me.X.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X.Location = New System.Drawing.Point(472, 11)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(17, 24)
        Me.X.TabIndex = 233
        Me.X.TabStop = True
        Me.X.Visible = True
        '
        'Y
        '
        Me.Y.Text = "Y"
        Me.Y.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Y.BackColor = System.Drawing.SystemColors.Control
        Me.Y.Cursor = System.Windows.Forms.Cursors.Default
        Me.Y.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Y.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y.Location = New System.Drawing.Point(491, 11)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(17, 24)
        Me.Y.TabIndex = 234
        Me.Y.TabStop = True
        Me.Y.Visible = True
        '
        'Z
        '
        Me.Z.Text = "Z"
        Me.Z.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Z.BackColor = System.Drawing.SystemColors.Control
        Me.Z.Cursor = System.Windows.Forms.Cursors.Default
        Me.Z.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Z.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Z.Location = New System.Drawing.Point(510, 11)
        Me.Z.Name = "Z"
        Me.Z.Size = New System.Drawing.Size(17, 24)
        Me.Z.TabIndex = 235
        Me.Z.TabStop = True
        Me.Z.Visible = True
        '
        'All
        '
        Me.All.Text = "All"
        Me.All.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.All.BackColor = System.Drawing.SystemColors.Control
        Me.All.Cursor = System.Windows.Forms.Cursors.Default
        Me.All.ForeColor = System.Drawing.SystemColors.ControlText
        Me.All.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.All.Location = New System.Drawing.Point(538, 11)
        Me.All.Name = "All"
        Me.All.Size = New System.Drawing.Size(30, 24)
        Me.All.TabIndex = 236
        Me.All.TabStop = True
        Me.All.Visible = True
        '
        'CustomerPhoneList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(576, 364)
        Me.Controls.Add(Me.FaxLabel)
        Me.Controls.Add(Me.PhoneLabel)
        Me.Controls.Add(Me.CompanyNameLabel)
        Me.Controls.Add(Me.ContactLabel)
        Me.Controls.Add(Me.CompanyNameFilters)
        Me.Controls.Add(Me.xdetail_)
        Me.Controls.Add(Me.FormHeader_)
        Me.Name = "Customer Phone List"
        Me.Text = "Customer Phone List"
        Me.CompanyNameFilters.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
