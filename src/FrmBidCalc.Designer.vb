<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmBidCalc
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LblBidB2P = New System.Windows.Forms.Label()
        Me.NmrcupdwnFee = New System.Windows.Forms.NumericUpDown()
        Me.LblFeePrcnt = New System.Windows.Forms.Label()
        Me.NmrcupdwnShipping = New System.Windows.Forms.NumericUpDown()
        Me.LblShipping = New System.Windows.Forms.Label()
        Me.GrpbxValues = New System.Windows.Forms.GroupBox()
        Me.LblObjects = New System.Windows.Forms.Label()
        Me.NmrcupdwnObjects = New System.Windows.Forms.NumericUpDown()
        Me.LblOther = New System.Windows.Forms.Label()
        Me.NmrcupdwnOther = New System.Windows.Forms.NumericUpDown()
        Me.LblPayB2P = New System.Windows.Forms.Label()
        Me.GrpbxB2P = New System.Windows.Forms.GroupBox()
        Me.NmrcupdwnBidB2P = New System.Windows.Forms.NumericUpDown()
        Me.LblOtherB2P = New System.Windows.Forms.Label()
        Me.TxtbxOtherB2P = New System.Windows.Forms.TextBox()
        Me.LblPlusB2P = New System.Windows.Forms.Label()
        Me.TxtbxShippingB2P = New System.Windows.Forms.TextBox()
        Me.LblShippingB2P = New System.Windows.Forms.Label()
        Me.TxtbxFeeB2P = New System.Windows.Forms.TextBox()
        Me.LblFeeB2P = New System.Windows.Forms.Label()
        Me.TxtbxPayB2P = New System.Windows.Forms.TextBox()
        Me.GrpbxP2M = New System.Windows.Forms.GroupBox()
        Me.LblOtherP2M = New System.Windows.Forms.Label()
        Me.TxtbxOtherP2M = New System.Windows.Forms.TextBox()
        Me.LblMinP2M = New System.Windows.Forms.Label()
        Me.TxtbxShippingP2M = New System.Windows.Forms.TextBox()
        Me.TxtbxMaxBidP2M = New System.Windows.Forms.TextBox()
        Me.LblShippingP2M = New System.Windows.Forms.Label()
        Me.LblMaxBidP2M = New System.Windows.Forms.Label()
        Me.TxtbxFeeP2M = New System.Windows.Forms.TextBox()
        Me.LblFeeP2M = New System.Windows.Forms.Label()
        Me.NmrcupdwnPayLimitP2M = New System.Windows.Forms.NumericUpDown()
        Me.LblPayLimitP2M = New System.Windows.Forms.Label()
        Me.BtnAbout = New System.Windows.Forms.Button()
        Me.BtnDefaults = New System.Windows.Forms.Button()
        Me.TxtbxPerObjectB2P = New System.Windows.Forms.TextBox()
        Me.LblPerObjectB2P = New System.Windows.Forms.Label()
        Me.LblPerObjectP2M = New System.Windows.Forms.Label()
        Me.NmrcupdwnPerObjectP2M = New System.Windows.Forms.NumericUpDown()
        CType(Me.NmrcupdwnFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrcupdwnShipping, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpbxValues.SuspendLayout()
        CType(Me.NmrcupdwnObjects, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrcupdwnOther, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpbxB2P.SuspendLayout()
        CType(Me.NmrcupdwnBidB2P, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpbxP2M.SuspendLayout()
        CType(Me.NmrcupdwnPayLimitP2M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NmrcupdwnPerObjectP2M, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblBidB2P
        '
        Me.LblBidB2P.AutoSize = True
        Me.LblBidB2P.Location = New System.Drawing.Point(12, 25)
        Me.LblBidB2P.Name = "LblBidB2P"
        Me.LblBidB2P.Size = New System.Drawing.Size(25, 13)
        Me.LblBidB2P.TabIndex = 1
        Me.LblBidB2P.Text = "Bid:"
        '
        'NmrcupdwnFee
        '
        Me.NmrcupdwnFee.DecimalPlaces = 2
        Me.NmrcupdwnFee.Location = New System.Drawing.Point(83, 23)
        Me.NmrcupdwnFee.Name = "NmrcupdwnFee"
        Me.NmrcupdwnFee.Size = New System.Drawing.Size(90, 20)
        Me.NmrcupdwnFee.TabIndex = 4
        Me.NmrcupdwnFee.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'LblFeePrcnt
        '
        Me.LblFeePrcnt.AutoSize = True
        Me.LblFeePrcnt.Location = New System.Drawing.Point(12, 25)
        Me.LblFeePrcnt.Name = "LblFeePrcnt"
        Me.LblFeePrcnt.Size = New System.Drawing.Size(45, 13)
        Me.LblFeePrcnt.TabIndex = 3
        Me.LblFeePrcnt.Text = "Fee (%):"
        '
        'NmrcupdwnShipping
        '
        Me.NmrcupdwnShipping.DecimalPlaces = 2
        Me.NmrcupdwnShipping.Location = New System.Drawing.Point(83, 49)
        Me.NmrcupdwnShipping.Name = "NmrcupdwnShipping"
        Me.NmrcupdwnShipping.Size = New System.Drawing.Size(90, 20)
        Me.NmrcupdwnShipping.TabIndex = 6
        Me.NmrcupdwnShipping.Value = New Decimal(New Integer() {975, 0, 0, 131072})
        '
        'LblShipping
        '
        Me.LblShipping.AutoSize = True
        Me.LblShipping.Location = New System.Drawing.Point(12, 51)
        Me.LblShipping.Name = "LblShipping"
        Me.LblShipping.Size = New System.Drawing.Size(51, 13)
        Me.LblShipping.TabIndex = 5
        Me.LblShipping.Text = "Shipping:"
        '
        'GrpbxValues
        '
        Me.GrpbxValues.Controls.Add(Me.LblObjects)
        Me.GrpbxValues.Controls.Add(Me.NmrcupdwnObjects)
        Me.GrpbxValues.Controls.Add(Me.LblOther)
        Me.GrpbxValues.Controls.Add(Me.NmrcupdwnOther)
        Me.GrpbxValues.Controls.Add(Me.LblFeePrcnt)
        Me.GrpbxValues.Controls.Add(Me.NmrcupdwnShipping)
        Me.GrpbxValues.Controls.Add(Me.NmrcupdwnFee)
        Me.GrpbxValues.Controls.Add(Me.LblShipping)
        Me.GrpbxValues.Location = New System.Drawing.Point(12, 12)
        Me.GrpbxValues.Name = "GrpbxValues"
        Me.GrpbxValues.Size = New System.Drawing.Size(200, 135)
        Me.GrpbxValues.TabIndex = 7
        Me.GrpbxValues.TabStop = False
        Me.GrpbxValues.Text = "Calculation values"
        '
        'LblObjects
        '
        Me.LblObjects.AutoSize = True
        Me.LblObjects.Location = New System.Drawing.Point(12, 103)
        Me.LblObjects.Name = "LblObjects"
        Me.LblObjects.Size = New System.Drawing.Size(71, 13)
        Me.LblObjects.TabIndex = 15
        Me.LblObjects.Text = "Objects in lot:"
        '
        'NmrcupdwnObjects
        '
        Me.NmrcupdwnObjects.Location = New System.Drawing.Point(83, 101)
        Me.NmrcupdwnObjects.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrcupdwnObjects.Name = "NmrcupdwnObjects"
        Me.NmrcupdwnObjects.Size = New System.Drawing.Size(90, 20)
        Me.NmrcupdwnObjects.TabIndex = 14
        Me.NmrcupdwnObjects.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LblOther
        '
        Me.LblOther.AutoSize = True
        Me.LblOther.Location = New System.Drawing.Point(12, 77)
        Me.LblOther.Name = "LblOther"
        Me.LblOther.Size = New System.Drawing.Size(36, 13)
        Me.LblOther.TabIndex = 8
        Me.LblOther.Text = "Other:"
        '
        'NmrcupdwnOther
        '
        Me.NmrcupdwnOther.DecimalPlaces = 2
        Me.NmrcupdwnOther.Location = New System.Drawing.Point(83, 75)
        Me.NmrcupdwnOther.Name = "NmrcupdwnOther"
        Me.NmrcupdwnOther.Size = New System.Drawing.Size(90, 20)
        Me.NmrcupdwnOther.TabIndex = 7
        Me.NmrcupdwnOther.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'LblPayB2P
        '
        Me.LblPayB2P.AutoSize = True
        Me.LblPayB2P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPayB2P.Location = New System.Drawing.Point(12, 147)
        Me.LblPayB2P.Name = "LblPayB2P"
        Me.LblPayB2P.Size = New System.Drawing.Size(61, 13)
        Me.LblPayB2P.TabIndex = 8
        Me.LblPayB2P.Text = "Pay total:"
        '
        'GrpbxB2P
        '
        Me.GrpbxB2P.Controls.Add(Me.LblPerObjectB2P)
        Me.GrpbxB2P.Controls.Add(Me.TxtbxPerObjectB2P)
        Me.GrpbxB2P.Controls.Add(Me.NmrcupdwnBidB2P)
        Me.GrpbxB2P.Controls.Add(Me.LblOtherB2P)
        Me.GrpbxB2P.Controls.Add(Me.TxtbxOtherB2P)
        Me.GrpbxB2P.Controls.Add(Me.LblPlusB2P)
        Me.GrpbxB2P.Controls.Add(Me.TxtbxShippingB2P)
        Me.GrpbxB2P.Controls.Add(Me.LblShippingB2P)
        Me.GrpbxB2P.Controls.Add(Me.TxtbxFeeB2P)
        Me.GrpbxB2P.Controls.Add(Me.LblFeeB2P)
        Me.GrpbxB2P.Controls.Add(Me.TxtbxPayB2P)
        Me.GrpbxB2P.Controls.Add(Me.LblBidB2P)
        Me.GrpbxB2P.Controls.Add(Me.LblPayB2P)
        Me.GrpbxB2P.Location = New System.Drawing.Point(12, 161)
        Me.GrpbxB2P.Name = "GrpbxB2P"
        Me.GrpbxB2P.Size = New System.Drawing.Size(200, 204)
        Me.GrpbxB2P.TabIndex = 10
        Me.GrpbxB2P.TabStop = False
        Me.GrpbxB2P.Text = "Bid --> Pay"
        '
        'NmrcupdwnBidB2P
        '
        Me.NmrcupdwnBidB2P.DecimalPlaces = 2
        Me.NmrcupdwnBidB2P.Location = New System.Drawing.Point(83, 23)
        Me.NmrcupdwnBidB2P.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NmrcupdwnBidB2P.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrcupdwnBidB2P.Name = "NmrcupdwnBidB2P"
        Me.NmrcupdwnBidB2P.Size = New System.Drawing.Size(90, 20)
        Me.NmrcupdwnBidB2P.TabIndex = 19
        Me.NmrcupdwnBidB2P.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'LblOtherB2P
        '
        Me.LblOtherB2P.AutoSize = True
        Me.LblOtherB2P.Location = New System.Drawing.Point(12, 105)
        Me.LblOtherB2P.Name = "LblOtherB2P"
        Me.LblOtherB2P.Size = New System.Drawing.Size(36, 13)
        Me.LblOtherB2P.TabIndex = 16
        Me.LblOtherB2P.Text = "Other:"
        '
        'TxtbxOtherB2P
        '
        Me.TxtbxOtherB2P.Enabled = False
        Me.TxtbxOtherB2P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtbxOtherB2P.Location = New System.Drawing.Point(83, 102)
        Me.TxtbxOtherB2P.Name = "TxtbxOtherB2P"
        Me.TxtbxOtherB2P.Size = New System.Drawing.Size(90, 20)
        Me.TxtbxOtherB2P.TabIndex = 15
        '
        'LblPlusB2P
        '
        Me.LblPlusB2P.AutoSize = True
        Me.LblPlusB2P.Location = New System.Drawing.Point(80, 120)
        Me.LblPlusB2P.Name = "LblPlusB2P"
        Me.LblPlusB2P.Size = New System.Drawing.Size(106, 13)
        Me.LblPlusB2P.TabIndex = 14
        Me.LblPlusB2P.Text = "_______________ +"
        '
        'TxtbxShippingB2P
        '
        Me.TxtbxShippingB2P.Enabled = False
        Me.TxtbxShippingB2P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtbxShippingB2P.Location = New System.Drawing.Point(83, 76)
        Me.TxtbxShippingB2P.Name = "TxtbxShippingB2P"
        Me.TxtbxShippingB2P.Size = New System.Drawing.Size(90, 20)
        Me.TxtbxShippingB2P.TabIndex = 13
        '
        'LblShippingB2P
        '
        Me.LblShippingB2P.AutoSize = True
        Me.LblShippingB2P.Location = New System.Drawing.Point(12, 79)
        Me.LblShippingB2P.Name = "LblShippingB2P"
        Me.LblShippingB2P.Size = New System.Drawing.Size(51, 13)
        Me.LblShippingB2P.TabIndex = 12
        Me.LblShippingB2P.Text = "Shipping:"
        '
        'TxtbxFeeB2P
        '
        Me.TxtbxFeeB2P.Enabled = False
        Me.TxtbxFeeB2P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtbxFeeB2P.Location = New System.Drawing.Point(83, 50)
        Me.TxtbxFeeB2P.Name = "TxtbxFeeB2P"
        Me.TxtbxFeeB2P.Size = New System.Drawing.Size(90, 20)
        Me.TxtbxFeeB2P.TabIndex = 11
        '
        'LblFeeB2P
        '
        Me.LblFeeB2P.AutoSize = True
        Me.LblFeeB2P.Location = New System.Drawing.Point(12, 53)
        Me.LblFeeB2P.Name = "LblFeeB2P"
        Me.LblFeeB2P.Size = New System.Drawing.Size(28, 13)
        Me.LblFeeB2P.TabIndex = 10
        Me.LblFeeB2P.Text = "Fee:"
        '
        'TxtbxPayB2P
        '
        Me.TxtbxPayB2P.Enabled = False
        Me.TxtbxPayB2P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtbxPayB2P.Location = New System.Drawing.Point(83, 144)
        Me.TxtbxPayB2P.Name = "TxtbxPayB2P"
        Me.TxtbxPayB2P.Size = New System.Drawing.Size(90, 20)
        Me.TxtbxPayB2P.TabIndex = 9
        '
        'GrpbxP2M
        '
        Me.GrpbxP2M.Controls.Add(Me.NmrcupdwnPerObjectP2M)
        Me.GrpbxP2M.Controls.Add(Me.LblPerObjectP2M)
        Me.GrpbxP2M.Controls.Add(Me.LblOtherP2M)
        Me.GrpbxP2M.Controls.Add(Me.TxtbxOtherP2M)
        Me.GrpbxP2M.Controls.Add(Me.LblMinP2M)
        Me.GrpbxP2M.Controls.Add(Me.TxtbxShippingP2M)
        Me.GrpbxP2M.Controls.Add(Me.TxtbxMaxBidP2M)
        Me.GrpbxP2M.Controls.Add(Me.LblShippingP2M)
        Me.GrpbxP2M.Controls.Add(Me.LblMaxBidP2M)
        Me.GrpbxP2M.Controls.Add(Me.TxtbxFeeP2M)
        Me.GrpbxP2M.Controls.Add(Me.LblFeeP2M)
        Me.GrpbxP2M.Controls.Add(Me.NmrcupdwnPayLimitP2M)
        Me.GrpbxP2M.Controls.Add(Me.LblPayLimitP2M)
        Me.GrpbxP2M.Location = New System.Drawing.Point(232, 161)
        Me.GrpbxP2M.Name = "GrpbxP2M"
        Me.GrpbxP2M.Size = New System.Drawing.Size(200, 204)
        Me.GrpbxP2M.TabIndex = 11
        Me.GrpbxP2M.TabStop = False
        Me.GrpbxP2M.Text = "Pay limit --> Max bid"
        '
        'LblOtherP2M
        '
        Me.LblOtherP2M.AutoSize = True
        Me.LblOtherP2M.Location = New System.Drawing.Point(14, 132)
        Me.LblOtherP2M.Name = "LblOtherP2M"
        Me.LblOtherP2M.Size = New System.Drawing.Size(36, 13)
        Me.LblOtherP2M.TabIndex = 21
        Me.LblOtherP2M.Text = "Other:"
        '
        'TxtbxOtherP2M
        '
        Me.TxtbxOtherP2M.Enabled = False
        Me.TxtbxOtherP2M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtbxOtherP2M.Location = New System.Drawing.Point(83, 129)
        Me.TxtbxOtherP2M.Name = "TxtbxOtherP2M"
        Me.TxtbxOtherP2M.Size = New System.Drawing.Size(90, 20)
        Me.TxtbxOtherP2M.TabIndex = 20
        '
        'LblMinP2M
        '
        Me.LblMinP2M.AutoSize = True
        Me.LblMinP2M.Location = New System.Drawing.Point(80, 147)
        Me.LblMinP2M.Name = "LblMinP2M"
        Me.LblMinP2M.Size = New System.Drawing.Size(106, 13)
        Me.LblMinP2M.TabIndex = 15
        Me.LblMinP2M.Text = "_______________ --"
        '
        'TxtbxShippingP2M
        '
        Me.TxtbxShippingP2M.Enabled = False
        Me.TxtbxShippingP2M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtbxShippingP2M.Location = New System.Drawing.Point(83, 77)
        Me.TxtbxShippingP2M.Name = "TxtbxShippingP2M"
        Me.TxtbxShippingP2M.Size = New System.Drawing.Size(90, 20)
        Me.TxtbxShippingP2M.TabIndex = 17
        '
        'TxtbxMaxBidP2M
        '
        Me.TxtbxMaxBidP2M.Enabled = False
        Me.TxtbxMaxBidP2M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtbxMaxBidP2M.Location = New System.Drawing.Point(83, 171)
        Me.TxtbxMaxBidP2M.Name = "TxtbxMaxBidP2M"
        Me.TxtbxMaxBidP2M.Size = New System.Drawing.Size(90, 20)
        Me.TxtbxMaxBidP2M.TabIndex = 10
        '
        'LblShippingP2M
        '
        Me.LblShippingP2M.AutoSize = True
        Me.LblShippingP2M.Location = New System.Drawing.Point(14, 80)
        Me.LblShippingP2M.Name = "LblShippingP2M"
        Me.LblShippingP2M.Size = New System.Drawing.Size(51, 13)
        Me.LblShippingP2M.TabIndex = 16
        Me.LblShippingP2M.Text = "Shipping:"
        '
        'LblMaxBidP2M
        '
        Me.LblMaxBidP2M.AutoSize = True
        Me.LblMaxBidP2M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMaxBidP2M.Location = New System.Drawing.Point(14, 175)
        Me.LblMaxBidP2M.Name = "LblMaxBidP2M"
        Me.LblMaxBidP2M.Size = New System.Drawing.Size(55, 13)
        Me.LblMaxBidP2M.TabIndex = 9
        Me.LblMaxBidP2M.Text = "Max bid:"
        '
        'TxtbxFeeP2M
        '
        Me.TxtbxFeeP2M.Enabled = False
        Me.TxtbxFeeP2M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtbxFeeP2M.Location = New System.Drawing.Point(83, 103)
        Me.TxtbxFeeP2M.Name = "TxtbxFeeP2M"
        Me.TxtbxFeeP2M.Size = New System.Drawing.Size(90, 20)
        Me.TxtbxFeeP2M.TabIndex = 15
        '
        'LblFeeP2M
        '
        Me.LblFeeP2M.AutoSize = True
        Me.LblFeeP2M.Location = New System.Drawing.Point(14, 106)
        Me.LblFeeP2M.Name = "LblFeeP2M"
        Me.LblFeeP2M.Size = New System.Drawing.Size(28, 13)
        Me.LblFeeP2M.TabIndex = 14
        Me.LblFeeP2M.Text = "Fee:"
        '
        'NmrcupdwnPayLimitP2M
        '
        Me.NmrcupdwnPayLimitP2M.DecimalPlaces = 2
        Me.NmrcupdwnPayLimitP2M.Location = New System.Drawing.Point(83, 23)
        Me.NmrcupdwnPayLimitP2M.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NmrcupdwnPayLimitP2M.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NmrcupdwnPayLimitP2M.Name = "NmrcupdwnPayLimitP2M"
        Me.NmrcupdwnPayLimitP2M.Size = New System.Drawing.Size(90, 20)
        Me.NmrcupdwnPayLimitP2M.TabIndex = 2
        Me.NmrcupdwnPayLimitP2M.ThousandsSeparator = True
        Me.NmrcupdwnPayLimitP2M.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'LblPayLimitP2M
        '
        Me.LblPayLimitP2M.AutoSize = True
        Me.LblPayLimitP2M.Location = New System.Drawing.Point(14, 25)
        Me.LblPayLimitP2M.Name = "LblPayLimitP2M"
        Me.LblPayLimitP2M.Size = New System.Drawing.Size(48, 13)
        Me.LblPayLimitP2M.TabIndex = 8
        Me.LblPayLimitP2M.Text = "Pay limit:"
        '
        'BtnAbout
        '
        Me.BtnAbout.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnAbout.Location = New System.Drawing.Point(257, 35)
        Me.BtnAbout.Name = "BtnAbout"
        Me.BtnAbout.Size = New System.Drawing.Size(144, 23)
        Me.BtnAbout.TabIndex = 12
        Me.BtnAbout.Text = "About"
        Me.BtnAbout.UseVisualStyleBackColor = True
        '
        'BtnDefaults
        '
        Me.BtnDefaults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDefaults.Location = New System.Drawing.Point(257, 87)
        Me.BtnDefaults.Name = "BtnDefaults"
        Me.BtnDefaults.Size = New System.Drawing.Size(144, 23)
        Me.BtnDefaults.TabIndex = 13
        Me.BtnDefaults.Text = "Defaults"
        Me.BtnDefaults.UseVisualStyleBackColor = True
        '
        'TxtbxPerObjectB2P
        '
        Me.TxtbxPerObjectB2P.Enabled = False
        Me.TxtbxPerObjectB2P.Location = New System.Drawing.Point(83, 171)
        Me.TxtbxPerObjectB2P.Name = "TxtbxPerObjectB2P"
        Me.TxtbxPerObjectB2P.Size = New System.Drawing.Size(90, 20)
        Me.TxtbxPerObjectB2P.TabIndex = 20
        '
        'LblPerObjectB2P
        '
        Me.LblPerObjectB2P.AutoSize = True
        Me.LblPerObjectB2P.Location = New System.Drawing.Point(12, 174)
        Me.LblPerObjectB2P.Name = "LblPerObjectB2P"
        Me.LblPerObjectB2P.Size = New System.Drawing.Size(66, 13)
        Me.LblPerObjectB2P.TabIndex = 21
        Me.LblPerObjectB2P.Text = "= per object:"
        '
        'LblPerObjectP2M
        '
        Me.LblPerObjectP2M.AutoSize = True
        Me.LblPerObjectP2M.Location = New System.Drawing.Point(14, 52)
        Me.LblPerObjectP2M.Name = "LblPerObjectP2M"
        Me.LblPerObjectP2M.Size = New System.Drawing.Size(66, 13)
        Me.LblPerObjectP2M.TabIndex = 23
        Me.LblPerObjectP2M.Text = "= per object:"
        '
        'NmrcupdwnPerObjectP2M
        '
        Me.NmrcupdwnPerObjectP2M.DecimalPlaces = 2
        Me.NmrcupdwnPerObjectP2M.Location = New System.Drawing.Point(83, 50)
        Me.NmrcupdwnPerObjectP2M.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NmrcupdwnPerObjectP2M.Name = "NmrcupdwnPerObjectP2M"
        Me.NmrcupdwnPerObjectP2M.Size = New System.Drawing.Size(90, 20)
        Me.NmrcupdwnPerObjectP2M.TabIndex = 24
        Me.NmrcupdwnPerObjectP2M.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'FrmBidCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(444, 377)
        Me.Controls.Add(Me.BtnDefaults)
        Me.Controls.Add(Me.BtnAbout)
        Me.Controls.Add(Me.GrpbxP2M)
        Me.Controls.Add(Me.GrpbxB2P)
        Me.Controls.Add(Me.GrpbxValues)
        Me.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "FrmBidCalc"
        Me.Text = "BidCalc"
        CType(Me.NmrcupdwnFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrcupdwnShipping, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpbxValues.ResumeLayout(False)
        Me.GrpbxValues.PerformLayout()
        CType(Me.NmrcupdwnObjects, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrcupdwnOther, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpbxB2P.ResumeLayout(False)
        Me.GrpbxB2P.PerformLayout()
        CType(Me.NmrcupdwnBidB2P, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpbxP2M.ResumeLayout(False)
        Me.GrpbxP2M.PerformLayout()
        CType(Me.NmrcupdwnPayLimitP2M, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NmrcupdwnPerObjectP2M, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LblBidB2P As Label
    Friend WithEvents NmrcupdwnFee As NumericUpDown
    Friend WithEvents LblFeePrcnt As Label
    Friend WithEvents NmrcupdwnShipping As NumericUpDown
    Friend WithEvents LblShipping As Label
    Friend WithEvents GrpbxValues As GroupBox
    Friend WithEvents LblPayB2P As Label
    Friend WithEvents GrpbxB2P As GroupBox
    Friend WithEvents TxtbxPayB2P As TextBox
    Friend WithEvents GrpbxP2M As GroupBox
    Friend WithEvents TxtbxMaxBidP2M As TextBox
    Friend WithEvents LblMaxBidP2M As Label
    Friend WithEvents NmrcupdwnPayLimitP2M As NumericUpDown
    Friend WithEvents LblPayLimitP2M As Label
    Friend WithEvents BtnAbout As Button
    Friend WithEvents BtnDefaults As Button
    Friend WithEvents TxtbxShippingB2P As TextBox
    Friend WithEvents LblShippingB2P As Label
    Friend WithEvents TxtbxFeeB2P As TextBox
    Friend WithEvents LblFeeB2P As Label
    Friend WithEvents TxtbxShippingP2M As TextBox
    Friend WithEvents LblShippingP2M As Label
    Friend WithEvents TxtbxFeeP2M As TextBox
    Friend WithEvents LblFeeP2M As Label
    Friend WithEvents LblPlusB2P As Label
    Friend WithEvents LblMinP2M As Label
    Friend WithEvents LblOther As Label
    Friend WithEvents NmrcupdwnOther As NumericUpDown
    Friend WithEvents LblOtherB2P As Label
    Friend WithEvents TxtbxOtherB2P As TextBox
    Friend WithEvents TxtbxOtherP2M As TextBox
    Friend WithEvents LblOtherP2M As Label
    Friend WithEvents NmrcupdwnBidB2P As NumericUpDown
    Friend WithEvents NmrcupdwnObjects As NumericUpDown
    Friend WithEvents LblObjects As Label
    Friend WithEvents TxtbxPerObjectB2P As TextBox
    Friend WithEvents LblPerObjectB2P As Label
    Friend WithEvents LblPerObjectP2M As Label
    Friend WithEvents NmrcupdwnPerObjectP2M As NumericUpDown
End Class
