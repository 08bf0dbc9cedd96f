<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtSRDO1COBID2_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO1COBID1_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO1SRVT_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO1RefreshTimeSCT_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO1InformationDirection_hex = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSRDO1InformationDirection_dec = New System.Windows.Forms.TextBox()
        Me.txtSRDO1COBID1_dec = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSRDO1SRVT_dec = New System.Windows.Forms.TextBox()
        Me.txtSRDO1COBID2_dec = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSRDO1RefreshTimeSCT_dec = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.txtSRDO1HighestSubIndex_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO1HighestSubIndex_dec = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtSRDO1obj2InvertedData_hex = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtSRDO1obj2PlainData_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO1obj1InvertedData_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO1obj1PlainData_hex = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSRDO1obj2InvertedData_dec = New System.Windows.Forms.TextBox()
        Me.txtSRDO1obj2PlainData_dec = New System.Windows.Forms.TextBox()
        Me.lblSRDO1HighestSubIndexSupported = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSRDO1obj1InvertedData_dec = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSRDO1obj1PlainData_dec = New System.Windows.Forms.TextBox()
        Me.txtCRC_SRDO1_hex = New System.Windows.Forms.TextBox()
        Me.txtCRC_SRDO1_dec = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtSRDO2COBID2_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO2COBID1_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO2SRVT_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO2RefreshTimeSCT_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO2InformationDirection_hex = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtSRDO2InformationDirection_dec = New System.Windows.Forms.TextBox()
        Me.txtSRDO2COBID1_dec = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtSRDO2SRVT_dec = New System.Windows.Forms.TextBox()
        Me.txtSRDO2COBID2_dec = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtSRDO2RefreshTimeSCT_dec = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.txtCRC_SRDO2_dec = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.txtCRC_SRDO2_hex = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.txtSRDO2HighestSubIndex_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO2HighestSubIndex_dec = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtSRDO2obj2InvertedData_hex = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtSRDO2obj2PlainData_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO2obj1InvertedData_hex = New System.Windows.Forms.TextBox()
        Me.txtSRDO2obj1PlainData_hex = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtSRDO2obj2InvertedData_dec = New System.Windows.Forms.TextBox()
        Me.txtSRDO2obj2PlainData_dec = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtSRDO2obj1InvertedData_dec = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtSRDO2obj1PlainData_dec = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.txtCRC_APP_dec = New System.Windows.Forms.TextBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.txtCRC_APP_hex = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.AI_input_offset_float_hex = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.AI_input_offset_float_dec = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.AI_input_scaling_1_PV_float_hex = New System.Windows.Forms.TextBox()
        Me.AI_input_offset_int32_dec = New System.Windows.Forms.TextBox()
        Me.AI_input_scaling_2_PV_float_hex = New System.Windows.Forms.TextBox()
        Me.AI_input_offset_int32_hex = New System.Windows.Forms.TextBox()
        Me.AI_input_scaling_1_PV_float_dec = New System.Windows.Forms.TextBox()
        Me.AI_input_scaling_2_PV_int32_dec = New System.Windows.Forms.TextBox()
        Me.AI_input_scaling_2_PV_float_dec = New System.Windows.Forms.TextBox()
        Me.AI_input_scaling_2_PV_int32_hex = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.AI_input_scaling_1_PV_int32_dec = New System.Windows.Forms.TextBox()
        Me.AI_input_scaling_1_PV_int32_hex = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.AI_filter_constant_dec = New System.Windows.Forms.TextBox()
        Me.AI_filter_constant_hex = New System.Windows.Forms.TextBox()
        Me.AI_filter_type_dec = New System.Windows.Forms.TextBox()
        Me.AI_filter_type_hex = New System.Windows.Forms.TextBox()
        Me.AI_decimal_digits_PV_dec = New System.Windows.Forms.TextBox()
        Me.AI_decimal_digits_PV_hex = New System.Windows.Forms.TextBox()
        Me.AI_physical_unit_PV_dec = New System.Windows.Forms.TextBox()
        Me.AI_physical_unit_PV_hex = New System.Windows.Forms.TextBox()
        Me.AI_ADC_sample_rate_dec = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.AI_ADC_sample_rate_hex = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtSRDO1COBID2_hex)
        Me.GroupBox1.Controls.Add(Me.txtSRDO1COBID1_hex)
        Me.GroupBox1.Controls.Add(Me.txtSRDO1SRVT_hex)
        Me.GroupBox1.Controls.Add(Me.txtSRDO1RefreshTimeSCT_hex)
        Me.GroupBox1.Controls.Add(Me.txtSRDO1InformationDirection_hex)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtSRDO1InformationDirection_dec)
        Me.GroupBox1.Controls.Add(Me.txtSRDO1COBID1_dec)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtSRDO1SRVT_dec)
        Me.GroupBox1.Controls.Add(Me.txtSRDO1COBID2_dec)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtSRDO1RefreshTimeSCT_dec)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(486, 226)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SRDO1 communication parameter - 1301h"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(227, 58)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(35, 13)
        Me.Label84.TabIndex = 18
        Me.Label84.Text = "Name"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(28, 181)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 13)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "6"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(28, 155)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "5"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(28, 129)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "3"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(28, 103)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "2"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(28, 77)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 13)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(9, 58)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 13)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Sub-Index"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(147, 58)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Dec"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(70, 58)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Hex"
        '
        'txtSRDO1COBID2_hex
        '
        Me.txtSRDO1COBID2_hex.Location = New System.Drawing.Point(73, 178)
        Me.txtSRDO1COBID2_hex.Name = "txtSRDO1COBID2_hex"
        Me.txtSRDO1COBID2_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1COBID2_hex.TabIndex = 13
        Me.txtSRDO1COBID2_hex.Text = "00000102"
        '
        'txtSRDO1COBID1_hex
        '
        Me.txtSRDO1COBID1_hex.Location = New System.Drawing.Point(73, 152)
        Me.txtSRDO1COBID1_hex.Name = "txtSRDO1COBID1_hex"
        Me.txtSRDO1COBID1_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1COBID1_hex.TabIndex = 12
        Me.txtSRDO1COBID1_hex.Text = "00000101"
        '
        'txtSRDO1SRVT_hex
        '
        Me.txtSRDO1SRVT_hex.Location = New System.Drawing.Point(73, 126)
        Me.txtSRDO1SRVT_hex.Name = "txtSRDO1SRVT_hex"
        Me.txtSRDO1SRVT_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1SRVT_hex.TabIndex = 11
        '
        'txtSRDO1RefreshTimeSCT_hex
        '
        Me.txtSRDO1RefreshTimeSCT_hex.Location = New System.Drawing.Point(73, 100)
        Me.txtSRDO1RefreshTimeSCT_hex.Name = "txtSRDO1RefreshTimeSCT_hex"
        Me.txtSRDO1RefreshTimeSCT_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1RefreshTimeSCT_hex.TabIndex = 10
        '
        'txtSRDO1InformationDirection_hex
        '
        Me.txtSRDO1InformationDirection_hex.Location = New System.Drawing.Point(73, 74)
        Me.txtSRDO1InformationDirection_hex.Name = "txtSRDO1InformationDirection_hex"
        Me.txtSRDO1InformationDirection_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1InformationDirection_hex.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(227, 181)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "COB-ID 2"
        '
        'txtSRDO1InformationDirection_dec
        '
        Me.txtSRDO1InformationDirection_dec.Location = New System.Drawing.Point(150, 74)
        Me.txtSRDO1InformationDirection_dec.Name = "txtSRDO1InformationDirection_dec"
        Me.txtSRDO1InformationDirection_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1InformationDirection_dec.TabIndex = 0
        Me.txtSRDO1InformationDirection_dec.Text = "1"
        '
        'txtSRDO1COBID1_dec
        '
        Me.txtSRDO1COBID1_dec.Location = New System.Drawing.Point(150, 152)
        Me.txtSRDO1COBID1_dec.Name = "txtSRDO1COBID1_dec"
        Me.txtSRDO1COBID1_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1COBID1_dec.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(227, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "COB-ID 1"
        '
        'txtSRDO1SRVT_dec
        '
        Me.txtSRDO1SRVT_dec.Location = New System.Drawing.Point(150, 126)
        Me.txtSRDO1SRVT_dec.Name = "txtSRDO1SRVT_dec"
        Me.txtSRDO1SRVT_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1SRVT_dec.TabIndex = 2
        Me.txtSRDO1SRVT_dec.Text = "20"
        '
        'txtSRDO1COBID2_dec
        '
        Me.txtSRDO1COBID2_dec.Location = New System.Drawing.Point(150, 178)
        Me.txtSRDO1COBID2_dec.Name = "txtSRDO1COBID2_dec"
        Me.txtSRDO1COBID2_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1COBID2_dec.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(227, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "SRVT"
        '
        'txtSRDO1RefreshTimeSCT_dec
        '
        Me.txtSRDO1RefreshTimeSCT_dec.Location = New System.Drawing.Point(150, 100)
        Me.txtSRDO1RefreshTimeSCT_dec.Name = "txtSRDO1RefreshTimeSCT_dec"
        Me.txtSRDO1RefreshTimeSCT_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1RefreshTimeSCT_dec.TabIndex = 1
        Me.txtSRDO1RefreshTimeSCT_dec.Text = "25"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(227, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Information Direction"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(227, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Refresh-time / SCT"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label85)
        Me.GroupBox2.Controls.Add(Me.txtSRDO1HighestSubIndex_hex)
        Me.GroupBox2.Controls.Add(Me.txtSRDO1HighestSubIndex_dec)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.txtSRDO1obj2InvertedData_hex)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.txtSRDO1obj2PlainData_hex)
        Me.GroupBox2.Controls.Add(Me.txtSRDO1obj1InvertedData_hex)
        Me.GroupBox2.Controls.Add(Me.txtSRDO1obj1PlainData_hex)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtSRDO1obj2InvertedData_dec)
        Me.GroupBox2.Controls.Add(Me.txtSRDO1obj2PlainData_dec)
        Me.GroupBox2.Controls.Add(Me.lblSRDO1HighestSubIndexSupported)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtSRDO1obj1InvertedData_dec)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtSRDO1obj1PlainData_dec)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 250)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(486, 226)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "SRDO1 mapping parameter - 1381h"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(231, 58)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(35, 13)
        Me.Label85.TabIndex = 20
        Me.Label85.Text = "Name"
        '
        'txtSRDO1HighestSubIndex_hex
        '
        Me.txtSRDO1HighestSubIndex_hex.Location = New System.Drawing.Point(77, 74)
        Me.txtSRDO1HighestSubIndex_hex.Name = "txtSRDO1HighestSubIndex_hex"
        Me.txtSRDO1HighestSubIndex_hex.ReadOnly = True
        Me.txtSRDO1HighestSubIndex_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1HighestSubIndex_hex.TabIndex = 19
        '
        'txtSRDO1HighestSubIndex_dec
        '
        Me.txtSRDO1HighestSubIndex_dec.Location = New System.Drawing.Point(154, 74)
        Me.txtSRDO1HighestSubIndex_dec.Name = "txtSRDO1HighestSubIndex_dec"
        Me.txtSRDO1HighestSubIndex_dec.ReadOnly = True
        Me.txtSRDO1HighestSubIndex_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1HighestSubIndex_dec.TabIndex = 18
        Me.txtSRDO1HighestSubIndex_dec.Text = "4"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(151, 58)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(27, 13)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Dec"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(34, 180)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "4"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(34, 154)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 17
        Me.Label25.Text = "3"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(74, 58)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(26, 13)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Hex"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(34, 128)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 17
        Me.Label24.Text = "2"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(34, 77)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 13)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(34, 102)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "1"
        '
        'txtSRDO1obj2InvertedData_hex
        '
        Me.txtSRDO1obj2InvertedData_hex.Location = New System.Drawing.Point(77, 178)
        Me.txtSRDO1obj2InvertedData_hex.Name = "txtSRDO1obj2InvertedData_hex"
        Me.txtSRDO1obj2InvertedData_hex.ReadOnly = True
        Me.txtSRDO1obj2InvertedData_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1obj2InvertedData_hex.TabIndex = 17
        Me.txtSRDO1obj2InvertedData_hex.Text = "51500208"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(13, 58)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 13)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "Sub-Index"
        '
        'txtSRDO1obj2PlainData_hex
        '
        Me.txtSRDO1obj2PlainData_hex.Location = New System.Drawing.Point(77, 152)
        Me.txtSRDO1obj2PlainData_hex.Name = "txtSRDO1obj2PlainData_hex"
        Me.txtSRDO1obj2PlainData_hex.ReadOnly = True
        Me.txtSRDO1obj2PlainData_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1obj2PlainData_hex.TabIndex = 16
        Me.txtSRDO1obj2PlainData_hex.Text = "51500108"
        '
        'txtSRDO1obj1InvertedData_hex
        '
        Me.txtSRDO1obj1InvertedData_hex.Location = New System.Drawing.Point(77, 126)
        Me.txtSRDO1obj1InvertedData_hex.Name = "txtSRDO1obj1InvertedData_hex"
        Me.txtSRDO1obj1InvertedData_hex.ReadOnly = True
        Me.txtSRDO1obj1InvertedData_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1obj1InvertedData_hex.TabIndex = 15
        Me.txtSRDO1obj1InvertedData_hex.Text = "51300220"
        '
        'txtSRDO1obj1PlainData_hex
        '
        Me.txtSRDO1obj1PlainData_hex.Location = New System.Drawing.Point(77, 100)
        Me.txtSRDO1obj1PlainData_hex.Name = "txtSRDO1obj1PlainData_hex"
        Me.txtSRDO1obj1PlainData_hex.ReadOnly = True
        Me.txtSRDO1obj1PlainData_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1obj1PlainData_hex.TabIndex = 14
        Me.txtSRDO1obj1PlainData_hex.Text = "51300120"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(231, 181)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(212, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "SR application data object 2 (inverted data)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(231, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(196, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "SR application data object 2 (plain data)"
        '
        'txtSRDO1obj2InvertedData_dec
        '
        Me.txtSRDO1obj2InvertedData_dec.Location = New System.Drawing.Point(154, 178)
        Me.txtSRDO1obj2InvertedData_dec.Name = "txtSRDO1obj2InvertedData_dec"
        Me.txtSRDO1obj2InvertedData_dec.ReadOnly = True
        Me.txtSRDO1obj2InvertedData_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1obj2InvertedData_dec.TabIndex = 7
        '
        'txtSRDO1obj2PlainData_dec
        '
        Me.txtSRDO1obj2PlainData_dec.Location = New System.Drawing.Point(154, 152)
        Me.txtSRDO1obj2PlainData_dec.Name = "txtSRDO1obj2PlainData_dec"
        Me.txtSRDO1obj2PlainData_dec.ReadOnly = True
        Me.txtSRDO1obj2PlainData_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1obj2PlainData_dec.TabIndex = 6
        '
        'lblSRDO1HighestSubIndexSupported
        '
        Me.lblSRDO1HighestSubIndexSupported.AutoSize = True
        Me.lblSRDO1HighestSubIndexSupported.Location = New System.Drawing.Point(231, 77)
        Me.lblSRDO1HighestSubIndexSupported.Name = "lblSRDO1HighestSubIndexSupported"
        Me.lblSRDO1HighestSubIndexSupported.Size = New System.Drawing.Size(141, 13)
        Me.lblSRDO1HighestSubIndexSupported.TabIndex = 5
        Me.lblSRDO1HighestSubIndexSupported.Text = "Highest sub-index supported"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(231, 129)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(212, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "SR application data object 1 (inverted data)"
        '
        'txtSRDO1obj1InvertedData_dec
        '
        Me.txtSRDO1obj1InvertedData_dec.Location = New System.Drawing.Point(154, 126)
        Me.txtSRDO1obj1InvertedData_dec.Name = "txtSRDO1obj1InvertedData_dec"
        Me.txtSRDO1obj1InvertedData_dec.ReadOnly = True
        Me.txtSRDO1obj1InvertedData_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1obj1InvertedData_dec.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(231, 103)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(196, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "SR application data object 1 (plain data)"
        '
        'txtSRDO1obj1PlainData_dec
        '
        Me.txtSRDO1obj1PlainData_dec.Location = New System.Drawing.Point(154, 100)
        Me.txtSRDO1obj1PlainData_dec.Name = "txtSRDO1obj1PlainData_dec"
        Me.txtSRDO1obj1PlainData_dec.ReadOnly = True
        Me.txtSRDO1obj1PlainData_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO1obj1PlainData_dec.TabIndex = 0
        '
        'txtCRC_SRDO1_hex
        '
        Me.txtCRC_SRDO1_hex.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCRC_SRDO1_hex.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCRC_SRDO1_hex.Location = New System.Drawing.Point(6, 20)
        Me.txtCRC_SRDO1_hex.Name = "txtCRC_SRDO1_hex"
        Me.txtCRC_SRDO1_hex.ReadOnly = True
        Me.txtCRC_SRDO1_hex.Size = New System.Drawing.Size(128, 28)
        Me.txtCRC_SRDO1_hex.TabIndex = 3
        Me.txtCRC_SRDO1_hex.Text = "0"
        Me.txtCRC_SRDO1_hex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCRC_SRDO1_dec
        '
        Me.txtCRC_SRDO1_dec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCRC_SRDO1_dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCRC_SRDO1_dec.Location = New System.Drawing.Point(6, 20)
        Me.txtCRC_SRDO1_dec.Name = "txtCRC_SRDO1_dec"
        Me.txtCRC_SRDO1_dec.ReadOnly = True
        Me.txtCRC_SRDO1_dec.Size = New System.Drawing.Size(128, 28)
        Me.txtCRC_SRDO1_dec.TabIndex = 4
        Me.txtCRC_SRDO1_dec.Text = "0"
        Me.txtCRC_SRDO1_dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox11)
        Me.GroupBox3.Controls.Add(Me.GroupBox12)
        Me.GroupBox3.Location = New System.Drawing.Point(20, 482)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(486, 122)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "SRDO1 safety configuration signature - 13FFh, sub 01"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txtCRC_SRDO1_dec)
        Me.GroupBox11.Location = New System.Drawing.Point(262, 33)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(140, 60)
        Me.GroupBox11.TabIndex = 19
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Dec"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.txtCRC_SRDO1_hex)
        Me.GroupBox12.Location = New System.Drawing.Point(81, 33)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(140, 60)
        Me.GroupBox12.TabIndex = 18
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Hex"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 20)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(536, 636)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(528, 607)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "SRDO1"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(528, 607)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "SRDO2"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label86)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.txtSRDO2COBID2_hex)
        Me.GroupBox4.Controls.Add(Me.txtSRDO2COBID1_hex)
        Me.GroupBox4.Controls.Add(Me.txtSRDO2SRVT_hex)
        Me.GroupBox4.Controls.Add(Me.txtSRDO2RefreshTimeSCT_hex)
        Me.GroupBox4.Controls.Add(Me.txtSRDO2InformationDirection_hex)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.txtSRDO2InformationDirection_dec)
        Me.GroupBox4.Controls.Add(Me.txtSRDO2COBID1_dec)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.txtSRDO2SRVT_dec)
        Me.GroupBox4.Controls.Add(Me.txtSRDO2COBID2_dec)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.txtSRDO2RefreshTimeSCT_dec)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Location = New System.Drawing.Point(20, 18)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(486, 226)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "SRDO2 communication parameter - 1302h"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(227, 58)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(35, 13)
        Me.Label86.TabIndex = 18
        Me.Label86.Text = "Name"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(28, 181)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 13)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "6"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(28, 155)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(13, 13)
        Me.Label33.TabIndex = 17
        Me.Label33.Text = "5"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(28, 129)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 13)
        Me.Label34.TabIndex = 17
        Me.Label34.Text = "3"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(28, 103)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(13, 13)
        Me.Label35.TabIndex = 17
        Me.Label35.Text = "2"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(28, 77)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(13, 13)
        Me.Label36.TabIndex = 17
        Me.Label36.Text = "1"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(9, 58)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(55, 13)
        Me.Label37.TabIndex = 16
        Me.Label37.Text = "Sub-Index"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(147, 58)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(27, 13)
        Me.Label38.TabIndex = 15
        Me.Label38.Text = "Dec"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(70, 58)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(26, 13)
        Me.Label39.TabIndex = 14
        Me.Label39.Text = "Hex"
        '
        'txtSRDO2COBID2_hex
        '
        Me.txtSRDO2COBID2_hex.Location = New System.Drawing.Point(73, 178)
        Me.txtSRDO2COBID2_hex.Name = "txtSRDO2COBID2_hex"
        Me.txtSRDO2COBID2_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2COBID2_hex.TabIndex = 13
        Me.txtSRDO2COBID2_hex.Text = "00000102"
        '
        'txtSRDO2COBID1_hex
        '
        Me.txtSRDO2COBID1_hex.Location = New System.Drawing.Point(73, 152)
        Me.txtSRDO2COBID1_hex.Name = "txtSRDO2COBID1_hex"
        Me.txtSRDO2COBID1_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2COBID1_hex.TabIndex = 12
        Me.txtSRDO2COBID1_hex.Text = "00000101"
        '
        'txtSRDO2SRVT_hex
        '
        Me.txtSRDO2SRVT_hex.Location = New System.Drawing.Point(73, 126)
        Me.txtSRDO2SRVT_hex.Name = "txtSRDO2SRVT_hex"
        Me.txtSRDO2SRVT_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2SRVT_hex.TabIndex = 11
        '
        'txtSRDO2RefreshTimeSCT_hex
        '
        Me.txtSRDO2RefreshTimeSCT_hex.Location = New System.Drawing.Point(73, 100)
        Me.txtSRDO2RefreshTimeSCT_hex.Name = "txtSRDO2RefreshTimeSCT_hex"
        Me.txtSRDO2RefreshTimeSCT_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2RefreshTimeSCT_hex.TabIndex = 10
        '
        'txtSRDO2InformationDirection_hex
        '
        Me.txtSRDO2InformationDirection_hex.Location = New System.Drawing.Point(73, 74)
        Me.txtSRDO2InformationDirection_hex.Name = "txtSRDO2InformationDirection_hex"
        Me.txtSRDO2InformationDirection_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2InformationDirection_hex.TabIndex = 7
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(227, 181)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(52, 13)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "COB-ID 2"
        '
        'txtSRDO2InformationDirection_dec
        '
        Me.txtSRDO2InformationDirection_dec.Location = New System.Drawing.Point(150, 74)
        Me.txtSRDO2InformationDirection_dec.Name = "txtSRDO2InformationDirection_dec"
        Me.txtSRDO2InformationDirection_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2InformationDirection_dec.TabIndex = 0
        Me.txtSRDO2InformationDirection_dec.Text = "0"
        '
        'txtSRDO2COBID1_dec
        '
        Me.txtSRDO2COBID1_dec.Location = New System.Drawing.Point(150, 152)
        Me.txtSRDO2COBID1_dec.Name = "txtSRDO2COBID1_dec"
        Me.txtSRDO2COBID1_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2COBID1_dec.TabIndex = 3
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(227, 155)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(52, 13)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "COB-ID 1"
        '
        'txtSRDO2SRVT_dec
        '
        Me.txtSRDO2SRVT_dec.Location = New System.Drawing.Point(150, 126)
        Me.txtSRDO2SRVT_dec.Name = "txtSRDO2SRVT_dec"
        Me.txtSRDO2SRVT_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2SRVT_dec.TabIndex = 2
        Me.txtSRDO2SRVT_dec.Text = "20"
        '
        'txtSRDO2COBID2_dec
        '
        Me.txtSRDO2COBID2_dec.Location = New System.Drawing.Point(150, 178)
        Me.txtSRDO2COBID2_dec.Name = "txtSRDO2COBID2_dec"
        Me.txtSRDO2COBID2_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2COBID2_dec.TabIndex = 4
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(227, 129)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(36, 13)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "SRVT"
        '
        'txtSRDO2RefreshTimeSCT_dec
        '
        Me.txtSRDO2RefreshTimeSCT_dec.Location = New System.Drawing.Point(150, 100)
        Me.txtSRDO2RefreshTimeSCT_dec.Name = "txtSRDO2RefreshTimeSCT_dec"
        Me.txtSRDO2RefreshTimeSCT_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2RefreshTimeSCT_dec.TabIndex = 1
        Me.txtSRDO2RefreshTimeSCT_dec.Text = "25"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(227, 77)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(104, 13)
        Me.Label43.TabIndex = 5
        Me.Label43.Text = "Information Direction"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(227, 103)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(98, 13)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "Refresh-time / SCT"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Controls.Add(Me.GroupBox10)
        Me.GroupBox6.Location = New System.Drawing.Point(20, 482)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(486, 122)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "SRDO2 safety configuration signature - 13FFh, sub 02"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtCRC_SRDO2_dec)
        Me.GroupBox9.Location = New System.Drawing.Point(262, 33)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(140, 60)
        Me.GroupBox9.TabIndex = 19
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Dec"
        '
        'txtCRC_SRDO2_dec
        '
        Me.txtCRC_SRDO2_dec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCRC_SRDO2_dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCRC_SRDO2_dec.Location = New System.Drawing.Point(6, 20)
        Me.txtCRC_SRDO2_dec.Name = "txtCRC_SRDO2_dec"
        Me.txtCRC_SRDO2_dec.ReadOnly = True
        Me.txtCRC_SRDO2_dec.Size = New System.Drawing.Size(128, 28)
        Me.txtCRC_SRDO2_dec.TabIndex = 4
        Me.txtCRC_SRDO2_dec.Text = "0"
        Me.txtCRC_SRDO2_dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtCRC_SRDO2_hex)
        Me.GroupBox10.Location = New System.Drawing.Point(81, 33)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(140, 60)
        Me.GroupBox10.TabIndex = 18
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Hex"
        '
        'txtCRC_SRDO2_hex
        '
        Me.txtCRC_SRDO2_hex.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCRC_SRDO2_hex.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCRC_SRDO2_hex.Location = New System.Drawing.Point(6, 20)
        Me.txtCRC_SRDO2_hex.Name = "txtCRC_SRDO2_hex"
        Me.txtCRC_SRDO2_hex.ReadOnly = True
        Me.txtCRC_SRDO2_hex.Size = New System.Drawing.Size(128, 28)
        Me.txtCRC_SRDO2_hex.TabIndex = 3
        Me.txtCRC_SRDO2_hex.Text = "0"
        Me.txtCRC_SRDO2_hex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label87)
        Me.GroupBox5.Controls.Add(Me.txtSRDO2HighestSubIndex_hex)
        Me.GroupBox5.Controls.Add(Me.txtSRDO2HighestSubIndex_dec)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.txtSRDO2obj2InvertedData_hex)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.txtSRDO2obj2PlainData_hex)
        Me.GroupBox5.Controls.Add(Me.txtSRDO2obj1InvertedData_hex)
        Me.GroupBox5.Controls.Add(Me.txtSRDO2obj1PlainData_hex)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.txtSRDO2obj2InvertedData_dec)
        Me.GroupBox5.Controls.Add(Me.txtSRDO2obj2PlainData_dec)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.txtSRDO2obj1InvertedData_dec)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.txtSRDO2obj1PlainData_dec)
        Me.GroupBox5.Location = New System.Drawing.Point(20, 250)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(486, 226)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "SRDO2 mapping parameter - 1382h"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(231, 58)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(35, 13)
        Me.Label87.TabIndex = 20
        Me.Label87.Text = "Name"
        '
        'txtSRDO2HighestSubIndex_hex
        '
        Me.txtSRDO2HighestSubIndex_hex.Location = New System.Drawing.Point(77, 74)
        Me.txtSRDO2HighestSubIndex_hex.Name = "txtSRDO2HighestSubIndex_hex"
        Me.txtSRDO2HighestSubIndex_hex.ReadOnly = True
        Me.txtSRDO2HighestSubIndex_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2HighestSubIndex_hex.TabIndex = 19
        '
        'txtSRDO2HighestSubIndex_dec
        '
        Me.txtSRDO2HighestSubIndex_dec.Location = New System.Drawing.Point(154, 74)
        Me.txtSRDO2HighestSubIndex_dec.Name = "txtSRDO2HighestSubIndex_dec"
        Me.txtSRDO2HighestSubIndex_dec.ReadOnly = True
        Me.txtSRDO2HighestSubIndex_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2HighestSubIndex_dec.TabIndex = 18
        Me.txtSRDO2HighestSubIndex_dec.Text = "4"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(151, 58)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(27, 13)
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "Dec"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(34, 180)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 13)
        Me.Label48.TabIndex = 17
        Me.Label48.Text = "4"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(34, 154)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(13, 13)
        Me.Label49.TabIndex = 17
        Me.Label49.Text = "3"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(74, 58)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(26, 13)
        Me.Label50.TabIndex = 14
        Me.Label50.Text = "Hex"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(34, 128)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(13, 13)
        Me.Label51.TabIndex = 17
        Me.Label51.Text = "2"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(34, 77)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(13, 13)
        Me.Label52.TabIndex = 17
        Me.Label52.Text = "0"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(34, 102)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(13, 13)
        Me.Label53.TabIndex = 17
        Me.Label53.Text = "1"
        '
        'txtSRDO2obj2InvertedData_hex
        '
        Me.txtSRDO2obj2InvertedData_hex.Location = New System.Drawing.Point(77, 178)
        Me.txtSRDO2obj2InvertedData_hex.Name = "txtSRDO2obj2InvertedData_hex"
        Me.txtSRDO2obj2InvertedData_hex.ReadOnly = True
        Me.txtSRDO2obj2InvertedData_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2obj2InvertedData_hex.TabIndex = 17
        Me.txtSRDO2obj2InvertedData_hex.Text = "51500208"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(13, 58)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(55, 13)
        Me.Label54.TabIndex = 16
        Me.Label54.Text = "Sub-Index"
        '
        'txtSRDO2obj2PlainData_hex
        '
        Me.txtSRDO2obj2PlainData_hex.Location = New System.Drawing.Point(77, 152)
        Me.txtSRDO2obj2PlainData_hex.Name = "txtSRDO2obj2PlainData_hex"
        Me.txtSRDO2obj2PlainData_hex.ReadOnly = True
        Me.txtSRDO2obj2PlainData_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2obj2PlainData_hex.TabIndex = 16
        Me.txtSRDO2obj2PlainData_hex.Text = "51500108"
        '
        'txtSRDO2obj1InvertedData_hex
        '
        Me.txtSRDO2obj1InvertedData_hex.Location = New System.Drawing.Point(77, 126)
        Me.txtSRDO2obj1InvertedData_hex.Name = "txtSRDO2obj1InvertedData_hex"
        Me.txtSRDO2obj1InvertedData_hex.ReadOnly = True
        Me.txtSRDO2obj1InvertedData_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2obj1InvertedData_hex.TabIndex = 15
        Me.txtSRDO2obj1InvertedData_hex.Text = "50300220"
        '
        'txtSRDO2obj1PlainData_hex
        '
        Me.txtSRDO2obj1PlainData_hex.Location = New System.Drawing.Point(77, 100)
        Me.txtSRDO2obj1PlainData_hex.Name = "txtSRDO2obj1PlainData_hex"
        Me.txtSRDO2obj1PlainData_hex.ReadOnly = True
        Me.txtSRDO2obj1PlainData_hex.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2obj1PlainData_hex.TabIndex = 14
        Me.txtSRDO2obj1PlainData_hex.Text = "50300120"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(231, 181)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(212, 13)
        Me.Label57.TabIndex = 9
        Me.Label57.Text = "SR application data object 2 (inverted data)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(231, 155)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(196, 13)
        Me.Label58.TabIndex = 8
        Me.Label58.Text = "SR application data object 2 (plain data)"
        '
        'txtSRDO2obj2InvertedData_dec
        '
        Me.txtSRDO2obj2InvertedData_dec.Location = New System.Drawing.Point(154, 178)
        Me.txtSRDO2obj2InvertedData_dec.Name = "txtSRDO2obj2InvertedData_dec"
        Me.txtSRDO2obj2InvertedData_dec.ReadOnly = True
        Me.txtSRDO2obj2InvertedData_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2obj2InvertedData_dec.TabIndex = 7
        '
        'txtSRDO2obj2PlainData_dec
        '
        Me.txtSRDO2obj2PlainData_dec.Location = New System.Drawing.Point(154, 152)
        Me.txtSRDO2obj2PlainData_dec.Name = "txtSRDO2obj2PlainData_dec"
        Me.txtSRDO2obj2PlainData_dec.ReadOnly = True
        Me.txtSRDO2obj2PlainData_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2obj2PlainData_dec.TabIndex = 6
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(231, 77)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(141, 13)
        Me.Label59.TabIndex = 5
        Me.Label59.Text = "Highest sub-index supported"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(231, 129)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(212, 13)
        Me.Label60.TabIndex = 3
        Me.Label60.Text = "SR application data object 1 (inverted data)"
        '
        'txtSRDO2obj1InvertedData_dec
        '
        Me.txtSRDO2obj1InvertedData_dec.Location = New System.Drawing.Point(154, 126)
        Me.txtSRDO2obj1InvertedData_dec.Name = "txtSRDO2obj1InvertedData_dec"
        Me.txtSRDO2obj1InvertedData_dec.ReadOnly = True
        Me.txtSRDO2obj1InvertedData_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2obj1InvertedData_dec.TabIndex = 2
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(231, 103)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(196, 13)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "SR application data object 1 (plain data)"
        '
        'txtSRDO2obj1PlainData_dec
        '
        Me.txtSRDO2obj1PlainData_dec.Location = New System.Drawing.Point(154, 100)
        Me.txtSRDO2obj1PlainData_dec.Name = "txtSRDO2obj1PlainData_dec"
        Me.txtSRDO2obj1PlainData_dec.ReadOnly = True
        Me.txtSRDO2obj1PlainData_dec.Size = New System.Drawing.Size(71, 20)
        Me.txtSRDO2obj1PlainData_dec.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(528, 607)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Safety-related application parameters"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox16)
        Me.GroupBox8.Controls.Add(Me.GroupBox15)
        Me.GroupBox8.Location = New System.Drawing.Point(20, 482)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(486, 122)
        Me.GroupBox8.TabIndex = 25
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Safety application configuration signature - 51FFh, sub 01"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.txtCRC_APP_dec)
        Me.GroupBox16.Location = New System.Drawing.Point(262, 33)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(140, 60)
        Me.GroupBox16.TabIndex = 19
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Dec"
        '
        'txtCRC_APP_dec
        '
        Me.txtCRC_APP_dec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCRC_APP_dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCRC_APP_dec.Location = New System.Drawing.Point(6, 20)
        Me.txtCRC_APP_dec.Name = "txtCRC_APP_dec"
        Me.txtCRC_APP_dec.ReadOnly = True
        Me.txtCRC_APP_dec.Size = New System.Drawing.Size(128, 28)
        Me.txtCRC_APP_dec.TabIndex = 17
        Me.txtCRC_APP_dec.Text = "0"
        Me.txtCRC_APP_dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.txtCRC_APP_hex)
        Me.GroupBox15.Location = New System.Drawing.Point(81, 33)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(140, 60)
        Me.GroupBox15.TabIndex = 18
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Hex"
        '
        'txtCRC_APP_hex
        '
        Me.txtCRC_APP_hex.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCRC_APP_hex.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCRC_APP_hex.Location = New System.Drawing.Point(6, 20)
        Me.txtCRC_APP_hex.Name = "txtCRC_APP_hex"
        Me.txtCRC_APP_hex.ReadOnly = True
        Me.txtCRC_APP_hex.Size = New System.Drawing.Size(128, 28)
        Me.txtCRC_APP_hex.TabIndex = 16
        Me.txtCRC_APP_hex.Text = "0"
        Me.txtCRC_APP_hex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label83)
        Me.GroupBox7.Controls.Add(Me.Label82)
        Me.GroupBox7.Controls.Add(Me.Label76)
        Me.GroupBox7.Controls.Add(Me.Label75)
        Me.GroupBox7.Controls.Add(Me.Label81)
        Me.GroupBox7.Controls.Add(Me.Label74)
        Me.GroupBox7.Controls.Add(Me.Label73)
        Me.GroupBox7.Controls.Add(Me.AI_input_offset_float_hex)
        Me.GroupBox7.Controls.Add(Me.Label72)
        Me.GroupBox7.Controls.Add(Me.Label71)
        Me.GroupBox7.Controls.Add(Me.AI_input_offset_float_dec)
        Me.GroupBox7.Controls.Add(Me.Label70)
        Me.GroupBox7.Controls.Add(Me.Label46)
        Me.GroupBox7.Controls.Add(Me.Label80)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.Label77)
        Me.GroupBox7.Controls.Add(Me.Label79)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.AI_input_scaling_1_PV_float_hex)
        Me.GroupBox7.Controls.Add(Me.AI_input_offset_int32_dec)
        Me.GroupBox7.Controls.Add(Me.AI_input_scaling_2_PV_float_hex)
        Me.GroupBox7.Controls.Add(Me.AI_input_offset_int32_hex)
        Me.GroupBox7.Controls.Add(Me.AI_input_scaling_1_PV_float_dec)
        Me.GroupBox7.Controls.Add(Me.AI_input_scaling_2_PV_int32_dec)
        Me.GroupBox7.Controls.Add(Me.AI_input_scaling_2_PV_float_dec)
        Me.GroupBox7.Controls.Add(Me.AI_input_scaling_2_PV_int32_hex)
        Me.GroupBox7.Controls.Add(Me.Label78)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.AI_input_scaling_1_PV_int32_dec)
        Me.GroupBox7.Controls.Add(Me.AI_input_scaling_1_PV_int32_hex)
        Me.GroupBox7.Controls.Add(Me.Label69)
        Me.GroupBox7.Controls.Add(Me.Label68)
        Me.GroupBox7.Controls.Add(Me.Label67)
        Me.GroupBox7.Controls.Add(Me.AI_filter_constant_dec)
        Me.GroupBox7.Controls.Add(Me.AI_filter_constant_hex)
        Me.GroupBox7.Controls.Add(Me.AI_filter_type_dec)
        Me.GroupBox7.Controls.Add(Me.AI_filter_type_hex)
        Me.GroupBox7.Controls.Add(Me.AI_decimal_digits_PV_dec)
        Me.GroupBox7.Controls.Add(Me.AI_decimal_digits_PV_hex)
        Me.GroupBox7.Controls.Add(Me.AI_physical_unit_PV_dec)
        Me.GroupBox7.Controls.Add(Me.AI_physical_unit_PV_hex)
        Me.GroupBox7.Controls.Add(Me.AI_ADC_sample_rate_dec)
        Me.GroupBox7.Controls.Add(Me.Label64)
        Me.GroupBox7.Controls.Add(Me.AI_ADC_sample_rate_hex)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.Label66)
        Me.GroupBox7.Controls.Add(Me.Label65)
        Me.GroupBox7.Location = New System.Drawing.Point(20, 18)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(486, 458)
        Me.GroupBox7.TabIndex = 24
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Safety application parameters"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(294, 58)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(35, 13)
        Me.Label83.TabIndex = 64
        Me.Label83.Text = "Name"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(295, 158)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(104, 13)
        Me.Label82.TabIndex = 63
        Me.Label82.Text = "AI input offset (Float)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(294, 340)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(105, 13)
        Me.Label76.TabIndex = 51
        Me.Label76.Text = "AI input offset (Int32)"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(294, 314)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(138, 13)
        Me.Label75.TabIndex = 50
        Me.Label75.Text = "AI input scaling 2 PV (Int32)"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(50, 158)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(49, 13)
        Me.Label81.TabIndex = 62
        Me.Label81.Text = "6124h, 1"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(294, 288)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(138, 13)
        Me.Label74.TabIndex = 49
        Me.Label74.Text = "AI input scaling 1 PV (Int32)"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(294, 262)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(83, 13)
        Me.Label73.TabIndex = 48
        Me.Label73.Text = "AI filter constant"
        '
        'AI_input_offset_float_hex
        '
        Me.AI_input_offset_float_hex.Location = New System.Drawing.Point(141, 155)
        Me.AI_input_offset_float_hex.Name = "AI_input_offset_float_hex"
        Me.AI_input_offset_float_hex.Size = New System.Drawing.Size(70, 20)
        Me.AI_input_offset_float_hex.TabIndex = 61
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(294, 236)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(62, 13)
        Me.Label72.TabIndex = 47
        Me.Label72.Text = "AI filter type"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(294, 210)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(100, 13)
        Me.Label71.TabIndex = 46
        Me.Label71.Text = "AI decimal digits PV"
        '
        'AI_input_offset_float_dec
        '
        Me.AI_input_offset_float_dec.Location = New System.Drawing.Point(218, 155)
        Me.AI_input_offset_float_dec.Name = "AI_input_offset_float_dec"
        Me.AI_input_offset_float_dec.Size = New System.Drawing.Size(71, 20)
        Me.AI_input_offset_float_dec.TabIndex = 60
        Me.AI_input_offset_float_dec.Text = "0"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(294, 184)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(95, 13)
        Me.Label70.TabIndex = 45
        Me.Label70.Text = "AI physical unit PV"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(295, 80)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(99, 13)
        Me.Label46.TabIndex = 44
        Me.Label46.Text = "AI ADC sample rate"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(295, 132)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(137, 13)
        Me.Label80.TabIndex = 59
        Me.Label80.Text = "AI input scaling 2 PV (Float)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(49, 314)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(49, 13)
        Me.Label27.TabIndex = 43
        Me.Label27.Text = "9123h, 1"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(50, 106)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(49, 13)
        Me.Label77.TabIndex = 54
        Me.Label77.Text = "6121h, 1"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(50, 132)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(49, 13)
        Me.Label79.TabIndex = 58
        Me.Label79.Text = "6123h, 1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(49, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 13)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "9121h, 1"
        '
        'AI_input_scaling_1_PV_float_hex
        '
        Me.AI_input_scaling_1_PV_float_hex.Location = New System.Drawing.Point(141, 103)
        Me.AI_input_scaling_1_PV_float_hex.Name = "AI_input_scaling_1_PV_float_hex"
        Me.AI_input_scaling_1_PV_float_hex.Size = New System.Drawing.Size(70, 20)
        Me.AI_input_scaling_1_PV_float_hex.TabIndex = 52
        '
        'AI_input_offset_int32_dec
        '
        Me.AI_input_offset_int32_dec.Location = New System.Drawing.Point(217, 337)
        Me.AI_input_offset_int32_dec.Name = "AI_input_offset_int32_dec"
        Me.AI_input_offset_int32_dec.Size = New System.Drawing.Size(71, 20)
        Me.AI_input_offset_int32_dec.TabIndex = 41
        Me.AI_input_offset_int32_dec.Text = "0"
        '
        'AI_input_scaling_2_PV_float_hex
        '
        Me.AI_input_scaling_2_PV_float_hex.Location = New System.Drawing.Point(141, 129)
        Me.AI_input_scaling_2_PV_float_hex.Name = "AI_input_scaling_2_PV_float_hex"
        Me.AI_input_scaling_2_PV_float_hex.Size = New System.Drawing.Size(71, 20)
        Me.AI_input_scaling_2_PV_float_hex.TabIndex = 57
        '
        'AI_input_offset_int32_hex
        '
        Me.AI_input_offset_int32_hex.Location = New System.Drawing.Point(141, 337)
        Me.AI_input_offset_int32_hex.Name = "AI_input_offset_int32_hex"
        Me.AI_input_offset_int32_hex.Size = New System.Drawing.Size(70, 20)
        Me.AI_input_offset_int32_hex.TabIndex = 40
        '
        'AI_input_scaling_1_PV_float_dec
        '
        Me.AI_input_scaling_1_PV_float_dec.Location = New System.Drawing.Point(217, 103)
        Me.AI_input_scaling_1_PV_float_dec.Name = "AI_input_scaling_1_PV_float_dec"
        Me.AI_input_scaling_1_PV_float_dec.Size = New System.Drawing.Size(71, 20)
        Me.AI_input_scaling_1_PV_float_dec.TabIndex = 53
        Me.AI_input_scaling_1_PV_float_dec.Text = "0"
        '
        'AI_input_scaling_2_PV_int32_dec
        '
        Me.AI_input_scaling_2_PV_int32_dec.Location = New System.Drawing.Point(217, 311)
        Me.AI_input_scaling_2_PV_int32_dec.Name = "AI_input_scaling_2_PV_int32_dec"
        Me.AI_input_scaling_2_PV_int32_dec.Size = New System.Drawing.Size(71, 20)
        Me.AI_input_scaling_2_PV_int32_dec.TabIndex = 39
        Me.AI_input_scaling_2_PV_int32_dec.Text = "100000"
        '
        'AI_input_scaling_2_PV_float_dec
        '
        Me.AI_input_scaling_2_PV_float_dec.Location = New System.Drawing.Point(217, 129)
        Me.AI_input_scaling_2_PV_float_dec.Name = "AI_input_scaling_2_PV_float_dec"
        Me.AI_input_scaling_2_PV_float_dec.Size = New System.Drawing.Size(71, 20)
        Me.AI_input_scaling_2_PV_float_dec.TabIndex = 56
        Me.AI_input_scaling_2_PV_float_dec.Text = "1000"
        '
        'AI_input_scaling_2_PV_int32_hex
        '
        Me.AI_input_scaling_2_PV_int32_hex.Location = New System.Drawing.Point(141, 311)
        Me.AI_input_scaling_2_PV_int32_hex.Name = "AI_input_scaling_2_PV_int32_hex"
        Me.AI_input_scaling_2_PV_int32_hex.Size = New System.Drawing.Size(70, 20)
        Me.AI_input_scaling_2_PV_int32_hex.TabIndex = 38
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(295, 106)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(137, 13)
        Me.Label78.TabIndex = 55
        Me.Label78.Text = "AI input scaling 1 PV (Float)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(49, 262)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "61A1h, 1"
        '
        'AI_input_scaling_1_PV_int32_dec
        '
        Me.AI_input_scaling_1_PV_int32_dec.Location = New System.Drawing.Point(217, 285)
        Me.AI_input_scaling_1_PV_int32_dec.Name = "AI_input_scaling_1_PV_int32_dec"
        Me.AI_input_scaling_1_PV_int32_dec.Size = New System.Drawing.Size(71, 20)
        Me.AI_input_scaling_1_PV_int32_dec.TabIndex = 36
        Me.AI_input_scaling_1_PV_int32_dec.Text = "0"
        '
        'AI_input_scaling_1_PV_int32_hex
        '
        Me.AI_input_scaling_1_PV_int32_hex.Location = New System.Drawing.Point(141, 285)
        Me.AI_input_scaling_1_PV_int32_hex.Name = "AI_input_scaling_1_PV_int32_hex"
        Me.AI_input_scaling_1_PV_int32_hex.Size = New System.Drawing.Size(70, 20)
        Me.AI_input_scaling_1_PV_int32_hex.TabIndex = 35
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(49, 236)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(50, 13)
        Me.Label69.TabIndex = 34
        Me.Label69.Text = "61A0h, 1"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(49, 210)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(49, 13)
        Me.Label68.TabIndex = 33
        Me.Label68.Text = "6132h, 1"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(49, 184)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(49, 13)
        Me.Label67.TabIndex = 32
        Me.Label67.Text = "6131h, 1"
        '
        'AI_filter_constant_dec
        '
        Me.AI_filter_constant_dec.Location = New System.Drawing.Point(217, 259)
        Me.AI_filter_constant_dec.Name = "AI_filter_constant_dec"
        Me.AI_filter_constant_dec.Size = New System.Drawing.Size(71, 20)
        Me.AI_filter_constant_dec.TabIndex = 31
        Me.AI_filter_constant_dec.Text = "1"
        '
        'AI_filter_constant_hex
        '
        Me.AI_filter_constant_hex.Location = New System.Drawing.Point(141, 259)
        Me.AI_filter_constant_hex.Name = "AI_filter_constant_hex"
        Me.AI_filter_constant_hex.Size = New System.Drawing.Size(70, 20)
        Me.AI_filter_constant_hex.TabIndex = 30
        '
        'AI_filter_type_dec
        '
        Me.AI_filter_type_dec.Location = New System.Drawing.Point(217, 233)
        Me.AI_filter_type_dec.Name = "AI_filter_type_dec"
        Me.AI_filter_type_dec.Size = New System.Drawing.Size(71, 20)
        Me.AI_filter_type_dec.TabIndex = 29
        Me.AI_filter_type_dec.Text = "0"
        '
        'AI_filter_type_hex
        '
        Me.AI_filter_type_hex.Location = New System.Drawing.Point(141, 233)
        Me.AI_filter_type_hex.Name = "AI_filter_type_hex"
        Me.AI_filter_type_hex.Size = New System.Drawing.Size(70, 20)
        Me.AI_filter_type_hex.TabIndex = 28
        '
        'AI_decimal_digits_PV_dec
        '
        Me.AI_decimal_digits_PV_dec.Location = New System.Drawing.Point(217, 207)
        Me.AI_decimal_digits_PV_dec.Name = "AI_decimal_digits_PV_dec"
        Me.AI_decimal_digits_PV_dec.Size = New System.Drawing.Size(71, 20)
        Me.AI_decimal_digits_PV_dec.TabIndex = 27
        Me.AI_decimal_digits_PV_dec.Text = "2"
        '
        'AI_decimal_digits_PV_hex
        '
        Me.AI_decimal_digits_PV_hex.Location = New System.Drawing.Point(141, 207)
        Me.AI_decimal_digits_PV_hex.Name = "AI_decimal_digits_PV_hex"
        Me.AI_decimal_digits_PV_hex.Size = New System.Drawing.Size(70, 20)
        Me.AI_decimal_digits_PV_hex.TabIndex = 26
        '
        'AI_physical_unit_PV_dec
        '
        Me.AI_physical_unit_PV_dec.Location = New System.Drawing.Point(217, 181)
        Me.AI_physical_unit_PV_dec.Name = "AI_physical_unit_PV_dec"
        Me.AI_physical_unit_PV_dec.Size = New System.Drawing.Size(71, 20)
        Me.AI_physical_unit_PV_dec.TabIndex = 25
        '
        'AI_physical_unit_PV_hex
        '
        Me.AI_physical_unit_PV_hex.Location = New System.Drawing.Point(141, 181)
        Me.AI_physical_unit_PV_hex.Name = "AI_physical_unit_PV_hex"
        Me.AI_physical_unit_PV_hex.Size = New System.Drawing.Size(70, 20)
        Me.AI_physical_unit_PV_hex.TabIndex = 24
        Me.AI_physical_unit_PV_hex.Text = "004E0000"
        '
        'AI_ADC_sample_rate_dec
        '
        Me.AI_ADC_sample_rate_dec.Location = New System.Drawing.Point(218, 77)
        Me.AI_ADC_sample_rate_dec.Name = "AI_ADC_sample_rate_dec"
        Me.AI_ADC_sample_rate_dec.Size = New System.Drawing.Size(71, 20)
        Me.AI_ADC_sample_rate_dec.TabIndex = 19
        Me.AI_ADC_sample_rate_dec.Text = "1000"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(30, 58)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(92, 13)
        Me.Label64.TabIndex = 18
        Me.Label64.Text = "Index / Sub-Index"
        '
        'AI_ADC_sample_rate_hex
        '
        Me.AI_ADC_sample_rate_hex.Location = New System.Drawing.Point(141, 77)
        Me.AI_ADC_sample_rate_hex.Name = "AI_ADC_sample_rate_hex"
        Me.AI_ADC_sample_rate_hex.Size = New System.Drawing.Size(71, 20)
        Me.AI_ADC_sample_rate_hex.TabIndex = 18
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(215, 58)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(27, 13)
        Me.Label56.TabIndex = 15
        Me.Label56.Text = "Dec"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(138, 58)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(26, 13)
        Me.Label55.TabIndex = 14
        Me.Label55.Text = "Hex"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(49, 340)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(49, 13)
        Me.Label66.TabIndex = 23
        Me.Label66.Text = "9124h, 1"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(50, 80)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(49, 13)
        Me.Label65.TabIndex = 23
        Me.Label65.Text = "6114h, 1"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label89.Location = New System.Drawing.Point(33, 695)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(113, 13)
        Me.Label89.TabIndex = 9
        Me.Label89.Text = "© ALRANIA spa, 2024"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label90.Location = New System.Drawing.Point(491, 695)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(31, 13)
        Me.Label90.TabIndex = 10
        Me.Label90.Text = "v 1.0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Alrania_Logo_PANTONE
        Me.PictureBox1.Location = New System.Drawing.Point(189, 668)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(180, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 721)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(580, 760)
        Me.MinimumSize = New System.Drawing.Size(580, 760)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ALRANIA TORDAVEX Safety - CRC Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
