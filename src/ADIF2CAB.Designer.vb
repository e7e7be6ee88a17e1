<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ADIF2CAB
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TxtClub = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtEmail = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtAddress1 = New System.Windows.Forms.TextBox()
        Me.TxtAddress2 = New System.Windows.Forms.TextBox()
        Me.TxtAddress3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtOperators = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtSoapBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtAdifFieldSTX = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtAdifFieldSRX = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CboCategoryOperator = New System.Windows.Forms.ComboBox()
        Me.CboCategoryBand = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CboCategoryMode = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CboCategoryPower = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CboLocation = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CboCategoryAssisted = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CboCategoryStation = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CboCategoryTransmitter = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CboContest = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.BtnCreate = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtClub
        '
        Me.TxtClub.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtClub.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClub.Location = New System.Drawing.Point(197, 47)
        Me.TxtClub.Name = "TxtClub"
        Me.TxtClub.Size = New System.Drawing.Size(270, 22)
        Me.TxtClub.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(30, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Club"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(30, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Name"
        '
        'TxtName
        '
        Me.TxtName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtName.Location = New System.Drawing.Point(197, 83)
        Me.TxtName.Name = "TxtName"
        Me.TxtName.Size = New System.Drawing.Size(270, 22)
        Me.TxtName.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(30, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Email"
        '
        'TxtEmail
        '
        Me.TxtEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEmail.Location = New System.Drawing.Point(197, 119)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(270, 22)
        Me.TxtEmail.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(30, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Address"
        '
        'TxtAddress1
        '
        Me.TxtAddress1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAddress1.Location = New System.Drawing.Point(197, 155)
        Me.TxtAddress1.Name = "TxtAddress1"
        Me.TxtAddress1.Size = New System.Drawing.Size(270, 22)
        Me.TxtAddress1.TabIndex = 6
        '
        'TxtAddress2
        '
        Me.TxtAddress2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAddress2.Location = New System.Drawing.Point(197, 191)
        Me.TxtAddress2.Name = "TxtAddress2"
        Me.TxtAddress2.Size = New System.Drawing.Size(270, 22)
        Me.TxtAddress2.TabIndex = 8
        '
        'TxtAddress3
        '
        Me.TxtAddress3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtAddress3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAddress3.Location = New System.Drawing.Point(197, 227)
        Me.TxtAddress3.Name = "TxtAddress3"
        Me.TxtAddress3.Size = New System.Drawing.Size(270, 22)
        Me.TxtAddress3.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(30, 266)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 16)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Operators"
        '
        'TxtOperators
        '
        Me.TxtOperators.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtOperators.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOperators.Location = New System.Drawing.Point(197, 263)
        Me.TxtOperators.Name = "TxtOperators"
        Me.TxtOperators.Size = New System.Drawing.Size(270, 22)
        Me.TxtOperators.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(30, 302)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 16)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Soap Box"
        '
        'TxtSoapBox
        '
        Me.TxtSoapBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSoapBox.Location = New System.Drawing.Point(197, 299)
        Me.TxtSoapBox.Name = "TxtSoapBox"
        Me.TxtSoapBox.Size = New System.Drawing.Size(270, 22)
        Me.TxtSoapBox.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(30, 338)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(143, 16)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "From ADIF Field (Sent)"
        '
        'TxtAdifFieldSTX
        '
        Me.TxtAdifFieldSTX.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtAdifFieldSTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdifFieldSTX.Location = New System.Drawing.Point(197, 335)
        Me.TxtAdifFieldSTX.Name = "TxtAdifFieldSTX"
        Me.TxtAdifFieldSTX.Size = New System.Drawing.Size(270, 22)
        Me.TxtAdifFieldSTX.TabIndex = 16
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(30, 374)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(148, 16)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "From ADIF Field (Rcvd)"
        '
        'TxtAdifFieldSRX
        '
        Me.TxtAdifFieldSRX.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtAdifFieldSRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdifFieldSRX.Location = New System.Drawing.Point(197, 371)
        Me.TxtAdifFieldSRX.Name = "TxtAdifFieldSRX"
        Me.TxtAdifFieldSRX.Size = New System.Drawing.Size(270, 22)
        Me.TxtAdifFieldSRX.TabIndex = 18
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(536, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 16)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "Contest"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(536, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Category-Operator"
        '
        'CboCategoryOperator
        '
        Me.CboCategoryOperator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCategoryOperator.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboCategoryOperator.FormattingEnabled = True
        Me.CboCategoryOperator.Items.AddRange(New Object() {"SINGLE-OP", "MULTI-OP", "CHECKLOG"})
        Me.CboCategoryOperator.Location = New System.Drawing.Point(675, 83)
        Me.CboCategoryOperator.Name = "CboCategoryOperator"
        Me.CboCategoryOperator.Size = New System.Drawing.Size(121, 24)
        Me.CboCategoryOperator.TabIndex = 23
        '
        'CboCategoryBand
        '
        Me.CboCategoryBand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCategoryBand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboCategoryBand.FormattingEnabled = True
        Me.CboCategoryBand.Items.AddRange(New Object() {"ALL", "160M", "80M", "40M", "20M", "15M", "10M", "6M", "4M", "2M", "222", "432", "902", "1.2G", "2.3G", "3.4G", "5.7G", "10G", "24G", "47G", "75G", "122G", "134G", "241G", "Light"})
        Me.CboCategoryBand.Location = New System.Drawing.Point(675, 118)
        Me.CboCategoryBand.Name = "CboCategoryBand"
        Me.CboCategoryBand.Size = New System.Drawing.Size(121, 24)
        Me.CboCategoryBand.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(536, 121)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 16)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Category-Band"
        '
        'CboCategoryMode
        '
        Me.CboCategoryMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCategoryMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboCategoryMode.FormattingEnabled = True
        Me.CboCategoryMode.Items.AddRange(New Object() {"CW", "PH", "FM", "RY", "DG"})
        Me.CboCategoryMode.Location = New System.Drawing.Point(675, 153)
        Me.CboCategoryMode.Name = "CboCategoryMode"
        Me.CboCategoryMode.Size = New System.Drawing.Size(121, 24)
        Me.CboCategoryMode.TabIndex = 27
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(536, 156)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 16)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Category-Mode"
        '
        'CboCategoryPower
        '
        Me.CboCategoryPower.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCategoryPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboCategoryPower.FormattingEnabled = True
        Me.CboCategoryPower.Items.AddRange(New Object() {"LOW", "HIGH", "QRP"})
        Me.CboCategoryPower.Location = New System.Drawing.Point(675, 188)
        Me.CboCategoryPower.Name = "CboCategoryPower"
        Me.CboCategoryPower.Size = New System.Drawing.Size(121, 24)
        Me.CboCategoryPower.TabIndex = 29
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(536, 191)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 16)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Category-Power"
        '
        'CboLocation
        '
        Me.CboLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboLocation.FormattingEnabled = True
        Me.CboLocation.Items.AddRange(New Object() {"DX"})
        Me.CboLocation.Location = New System.Drawing.Point(675, 328)
        Me.CboLocation.Name = "CboLocation"
        Me.CboLocation.Size = New System.Drawing.Size(121, 24)
        Me.CboLocation.TabIndex = 37
        Me.CboLocation.Text = "DX"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(536, 331)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 16)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Location"
        '
        'CboCategoryAssisted
        '
        Me.CboCategoryAssisted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCategoryAssisted.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboCategoryAssisted.FormattingEnabled = True
        Me.CboCategoryAssisted.Items.AddRange(New Object() {"ASSISTED", "NON-ASSISTED"})
        Me.CboCategoryAssisted.Location = New System.Drawing.Point(675, 293)
        Me.CboCategoryAssisted.Name = "CboCategoryAssisted"
        Me.CboCategoryAssisted.Size = New System.Drawing.Size(121, 24)
        Me.CboCategoryAssisted.TabIndex = 35
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(536, 296)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(119, 16)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Category-Assisted"
        '
        'CboCategoryStation
        '
        Me.CboCategoryStation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCategoryStation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboCategoryStation.FormattingEnabled = True
        Me.CboCategoryStation.Items.AddRange(New Object() {"DISTRIBUTED", "FIXED", "MOBILE", "PORTABLE", "ROVER", "ROVER-LIMITED", "ROVER-UNLIMITED", "EXPEDITION", "HQ", "SCHOOL", "EXPLORER"})
        Me.CboCategoryStation.Location = New System.Drawing.Point(675, 258)
        Me.CboCategoryStation.Name = "CboCategoryStation"
        Me.CboCategoryStation.Size = New System.Drawing.Size(121, 24)
        Me.CboCategoryStation.TabIndex = 33
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(536, 261)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 16)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Category-Station"
        '
        'CboCategoryTransmitter
        '
        Me.CboCategoryTransmitter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCategoryTransmitter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboCategoryTransmitter.FormattingEnabled = True
        Me.CboCategoryTransmitter.Items.AddRange(New Object() {"ONE", "TWO", "LIMITED", "UNLIMITED", "SWL"})
        Me.CboCategoryTransmitter.Location = New System.Drawing.Point(675, 223)
        Me.CboCategoryTransmitter.Name = "CboCategoryTransmitter"
        Me.CboCategoryTransmitter.Size = New System.Drawing.Size(121, 24)
        Me.CboCategoryTransmitter.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(536, 226)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(134, 16)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Category-Transmitter"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(29, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(260, 20)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "ADIF TO CABRILLO CONVERTER"
        '
        'CboContest
        '
        Me.CboContest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboContest.FormattingEnabled = True
        Me.CboContest.Items.AddRange(New Object() {"ARRL-10", "ARRL-10-GHZ", "ARRL-160", "ARRL-DIGI", "ARRL-DX-CW", "ARRL-DX-SSB", "ARRL-EME", "ARRL-SS-CW", "ARRL-SS-SSB", "BARTG-RTTY", "CQ-160-CW", "CQ-160-SSB", "CQ-WPX-CW", "CQ-WPX-RTTY", "CQ-WPX-SSB", "CQ-VHF", "CQ-WW-CW", "CQ-WW-RTTY", "CQ-WW-SSB", "IARU-HF", "NAQP-CW", "NAQP-SSB", "NAQP-RTTY", "RDXC", "RSGB-IOTA", "SPDXC", "SPDXC-RTTY", "TARA-RTTY", "WAG", "WW-DIGI"})
        Me.CboContest.Location = New System.Drawing.Point(675, 47)
        Me.CboContest.Name = "CboContest"
        Me.CboContest.Size = New System.Drawing.Size(270, 24)
        Me.CboContest.TabIndex = 20
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(677, 361)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(118, 101)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(47, 20)
        Me.RadioButton3.TabIndex = 43
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "001"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(40, 20)
        Me.RadioButton2.TabIndex = 42
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "01"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(33, 20)
        Me.RadioButton1.TabIndex = 41
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(536, 374)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 16)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "Serial Format"
        '
        'BtnCreate
        '
        Me.BtnCreate.Location = New System.Drawing.Point(197, 489)
        Me.BtnCreate.Name = "BtnCreate"
        Me.BtnCreate.Size = New System.Drawing.Size(75, 23)
        Me.BtnCreate.TabIndex = 41
        Me.BtnCreate.Text = "CREATE"
        Me.BtnCreate.UseVisualStyleBackColor = True
        '
        'ADIF2CAB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1031, 538)
        Me.Controls.Add(Me.BtnCreate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.CboContest)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.CboLocation)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.CboCategoryAssisted)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.CboCategoryStation)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.CboCategoryTransmitter)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.CboCategoryPower)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.CboCategoryMode)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.CboCategoryBand)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CboCategoryOperator)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtAdifFieldSRX)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtAdifFieldSTX)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtSoapBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtOperators)
        Me.Controls.Add(Me.TxtAddress3)
        Me.Controls.Add(Me.TxtAddress2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtAddress1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtEmail)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtClub)
        Me.Name = "ADIF2CAB"
        Me.Text = "ADIF2CAB"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtClub As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtName As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtEmail As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtAddress1 As TextBox
    Friend WithEvents TxtAddress2 As TextBox
    Friend WithEvents TxtAddress3 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TxtOperators As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtSoapBox As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TxtAdifFieldSTX As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TxtAdifFieldSRX As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents CboCategoryOperator As ComboBox
    Friend WithEvents CboCategoryBand As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents CboCategoryMode As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents CboCategoryPower As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents CboLocation As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents CboCategoryAssisted As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents CboCategoryStation As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents CboCategoryTransmitter As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents CboContest As ComboBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Label19 As Label
    Friend WithEvents BtnCreate As Button
End Class
