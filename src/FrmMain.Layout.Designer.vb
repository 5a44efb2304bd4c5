Partial Class FrmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.TxtWandL_H = New System.Windows.Forms.TextBox
        Me.TxtWandL_L = New System.Windows.Forms.TextBox
        Me.TxtWandL_W = New System.Windows.Forms.TextBox
        Me._Label4_17 = New System.Windows.Forms.Label
        Me._lbl_f_2_1 = New System.Windows.Forms.Label
        Me._lbl_f_3_1 = New System.Windows.Forms.Label
        Me._lbl_f_4_1 = New System.Windows.Forms.Label
        Me._Label4_16 = New System.Windows.Forms.Label
        Me._Label4_15 = New System.Windows.Forms.Label
        Me._Label4_14 = New System.Windows.Forms.Label
        Me._Label4_13 = New System.Windows.Forms.Label
        Me.Line12 = New System.Windows.Forms.Label
        Me.Line11 = New System.Windows.Forms.Label
        Me.Line10 = New System.Windows.Forms.Label
        Me.Line9 = New System.Windows.Forms.Label
        Me._lbl_f_2_0 = New System.Windows.Forms.Label
        Me._lbl_f_3_0 = New System.Windows.Forms.Label
        Me._lbl_f_4_0 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Txt_L_H = New System.Windows.Forms.TextBox
        Me.Txt_L_f = New System.Windows.Forms.TextBox
        Me.Txt_L_W = New System.Windows.Forms.TextBox
        Me._Label4_18 = New System.Windows.Forms.Label
        Me._lbl_L_2_1 = New System.Windows.Forms.Label
        Me._Lbl_L3_1 = New System.Windows.Forms.Label
        Me._lbl_L_4_1 = New System.Windows.Forms.Label
        Me.Line8 = New System.Windows.Forms.Label
        Me.Line7 = New System.Windows.Forms.Label
        Me.Line6 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me._Label4_12 = New System.Windows.Forms.Label
        Me._Label4_11 = New System.Windows.Forms.Label
        Me._Label4_10 = New System.Windows.Forms.Label
        Me._Label4_3 = New System.Windows.Forms.Label
        Me._lbl_L_2_0 = New System.Windows.Forms.Label
        Me._Lbl_L3_0 = New System.Windows.Forms.Label
        Me._lbl_L_4_0 = New System.Windows.Forms.Label
        Me.FraAngle = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Txt_ang_L = New System.Windows.Forms.TextBox
        Me.Txt_ang_f = New System.Windows.Forms.TextBox
        Me._Line4_6 = New System.Windows.Forms.Label
        Me._Line4_5 = New System.Windows.Forms.Label
        Me._Line4_4 = New System.Windows.Forms.Label
        Me._Line4_3 = New System.Windows.Forms.Label
        Me._Line4_1 = New System.Windows.Forms.Label
        Me._Line4_0 = New System.Windows.Forms.Label
        Me._Lbl_angle_2_6 = New System.Windows.Forms.Label
        Me._Lbl_angle_2_5 = New System.Windows.Forms.Label
        Me._Lbl_angle_2_4 = New System.Windows.Forms.Label
        Me._Lbl_angle_2_3 = New System.Windows.Forms.Label
        Me._Lbl_angle_2_2 = New System.Windows.Forms.Label
        Me._Lbl_angle_2_1 = New System.Windows.Forms.Label
        Me._Lbl_angle_2_0 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me._Lbl_angle_3_6 = New System.Windows.Forms.Label
        Me._Lbl_angle_3_5 = New System.Windows.Forms.Label
        Me._Lbl_angle_3_4 = New System.Windows.Forms.Label
        Me._Lbl_angle_3_3 = New System.Windows.Forms.Label
        Me._Lbl_angle_3_2 = New System.Windows.Forms.Label
        Me._Lbl_angle_3_1 = New System.Windows.Forms.Label
        Me._Lbl_angle_3_0 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me._Lbl_angle_4_6 = New System.Windows.Forms.Label
        Me._Lbl_angle_4_5 = New System.Windows.Forms.Label
        Me._Lbl_angle_4_4 = New System.Windows.Forms.Label
        Me._Lbl_angle_4_3 = New System.Windows.Forms.Label
        Me._Lbl_angle_4_2 = New System.Windows.Forms.Label
        Me._Lbl_angle_4_1 = New System.Windows.Forms.Label
        Me._Lbl_angle_4_0 = New System.Windows.Forms.Label
        Me._Line1_0 = New System.Windows.Forms.Label
        Me._Label4_9 = New System.Windows.Forms.Label
        Me._Label4_8 = New System.Windows.Forms.Label
        Me._Label4_7 = New System.Windows.Forms.Label
        Me._Label4_6 = New System.Windows.Forms.Label
        Me._Label4_2 = New System.Windows.Forms.Label
        Me._Label4_1 = New System.Windows.Forms.Label
        Me._Label4_0 = New System.Windows.Forms.Label
        Me.Fraillumination = New System.Windows.Forms.GroupBox
        Me.Txt_F1 = New System.Windows.Forms.TextBox
        Me.Txt_F0 = New System.Windows.Forms.TextBox
        Me.Txtillumination_M1 = New System.Windows.Forms.TextBox
        Me.Txtillumination_M0 = New System.Windows.Forms.TextBox
        Me._Label2_2 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me.ChkCameraSelect = New System.Windows.Forms.CheckBox
        Me.FraCameraSlect = New System.Windows.Forms.GroupBox
        Me.FraLens = New System.Windows.Forms.GroupBox
        Me.LstLens = New System.Windows.Forms.ListBox
        Me.FraCameraType = New System.Windows.Forms.GroupBox
        Me.LstCamera = New System.Windows.Forms.ListBox
        Me._OptCameraType_2 = New System.Windows.Forms.RadioButton
        Me._OptCameraType_1 = New System.Windows.Forms.RadioButton
        Me._OptCameraType_0 = New System.Windows.Forms.RadioButton
        Me.LblPic_ab = New System.Windows.Forms.Label
        Me.LblPic_a = New System.Windows.Forms.Label
        Me.LblPic_b = New System.Windows.Forms.Label
        Me.Lblfmin = New System.Windows.Forms.Label
        Me.Lblfmax = New System.Windows.Forms.Label
        Me.Lblccd = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Lbl_L3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Lbl_angle_2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Lbl_angle_3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Lbl_angle_4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.OptCameraType = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.lbl_L_2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lbl_L_4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lbl_f_2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lbl_f_3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lbl_f_4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.FraAngle.SuspendLayout()
        Me.Fraillumination.SuspendLayout()
        Me.FraCameraSlect.SuspendLayout()
        Me.FraLens.SuspendLayout()
        Me.FraCameraType.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lbl_L3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lbl_angle_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lbl_angle_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lbl_angle_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptCameraType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_L_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_L_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_f_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_f_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_f_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.TxtWandL_H)
        Me.Frame2.Controls.Add(Me.TxtWandL_L)
        Me.Frame2.Controls.Add(Me.TxtWandL_W)
        Me.Frame2.Controls.Add(Me._Label4_17)
        Me.Frame2.Controls.Add(Me._lbl_f_2_1)
        Me.Frame2.Controls.Add(Me._lbl_f_3_1)
        Me.Frame2.Controls.Add(Me._lbl_f_4_1)
        Me.Frame2.Controls.Add(Me._Label4_16)
        Me.Frame2.Controls.Add(Me._Label4_15)
        Me.Frame2.Controls.Add(Me._Label4_14)
        Me.Frame2.Controls.Add(Me._Label4_13)
        Me.Frame2.Controls.Add(Me.Line12)
        Me.Frame2.Controls.Add(Me.Line11)
        Me.Frame2.Controls.Add(Me.Line10)
        Me.Frame2.Controls.Add(Me.Line9)
        Me.Frame2.Controls.Add(Me._lbl_f_2_0)
        Me.Frame2.Controls.Add(Me._lbl_f_3_0)
        Me.Frame2.Controls.Add(Me._lbl_f_4_0)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(560, 176)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(241, 113)
        Me.Frame2.TabIndex = 67
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "已知Ｗ或Ｈ和Ｌ求ｆ"
        '
        'TxtWandL_H
        '
        Me.TxtWandL_H.AcceptsReturn = True
        Me.TxtWandL_H.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TxtWandL_H.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtWandL_H.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtWandL_H.Location = New System.Drawing.Point(64, 45)
        Me.TxtWandL_H.MaxLength = 0
        Me.TxtWandL_H.Name = "TxtWandL_H"
        Me.TxtWandL_H.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtWandL_H.Size = New System.Drawing.Size(41, 21)
        Me.TxtWandL_H.TabIndex = 5
        Me.TxtWandL_H.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtWandL_L
        '
        Me.TxtWandL_L.AcceptsReturn = True
        Me.TxtWandL_L.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TxtWandL_L.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtWandL_L.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtWandL_L.Location = New System.Drawing.Point(64, 69)
        Me.TxtWandL_L.MaxLength = 0
        Me.TxtWandL_L.Name = "TxtWandL_L"
        Me.TxtWandL_L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtWandL_L.Size = New System.Drawing.Size(41, 21)
        Me.TxtWandL_L.TabIndex = 6
        Me.TxtWandL_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtWandL_W
        '
        Me.TxtWandL_W.AcceptsReturn = True
        Me.TxtWandL_W.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TxtWandL_W.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtWandL_W.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtWandL_W.Location = New System.Drawing.Point(64, 21)
        Me.TxtWandL_W.MaxLength = 0
        Me.TxtWandL_W.Name = "TxtWandL_W"
        Me.TxtWandL_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtWandL_W.Size = New System.Drawing.Size(41, 21)
        Me.TxtWandL_W.TabIndex = 4
        Me.TxtWandL_W.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label4_17
        '
        Me._Label4_17.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_17, CType(17, Short))
        Me._Label4_17.Location = New System.Drawing.Point(16, 48)
        Me._Label4_17.Name = "_Label4_17"
        Me._Label4_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_17.Size = New System.Drawing.Size(41, 25)
        Me._Label4_17.TabIndex = 85
        Me._Label4_17.Text = "H [m]"
        '
        '_lbl_f_2_1
        '
        Me._lbl_f_2_1.BackColor = System.Drawing.SystemColors.Control
        Me._lbl_f_2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_f_2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lbl_f_2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_f_2.SetIndex(Me._lbl_f_2_1, CType(1, Short))
        Me._lbl_f_2_1.Location = New System.Drawing.Point(184, 85)
        Me._lbl_f_2_1.Name = "_lbl_f_2_1"
        Me._lbl_f_2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_f_2_1.Size = New System.Drawing.Size(33, 17)
        Me._lbl_f_2_1.TabIndex = 83
        Me._lbl_f_2_1.Text = "0"
        Me._lbl_f_2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lbl_f_3_1
        '
        Me._lbl_f_3_1.BackColor = System.Drawing.SystemColors.Control
        Me._lbl_f_3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_f_3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lbl_f_3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_f_3.SetIndex(Me._lbl_f_3_1, CType(1, Short))
        Me._lbl_f_3_1.Location = New System.Drawing.Point(184, 61)
        Me._lbl_f_3_1.Name = "_lbl_f_3_1"
        Me._lbl_f_3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_f_3_1.Size = New System.Drawing.Size(33, 17)
        Me._lbl_f_3_1.TabIndex = 81
        Me._lbl_f_3_1.Text = "0"
        Me._lbl_f_3_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lbl_f_4_1
        '
        Me._lbl_f_4_1.BackColor = System.Drawing.SystemColors.Control
        Me._lbl_f_4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_f_4_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lbl_f_4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_f_4.SetIndex(Me._lbl_f_4_1, CType(1, Short))
        Me._lbl_f_4_1.Location = New System.Drawing.Point(184, 37)
        Me._lbl_f_4_1.Name = "_lbl_f_4_1"
        Me._lbl_f_4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_f_4_1.Size = New System.Drawing.Size(33, 17)
        Me._lbl_f_4_1.TabIndex = 79
        Me._lbl_f_4_1.Text = "0"
        Me._lbl_f_4_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label4_16
        '
        Me._Label4_16.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_16, CType(16, Short))
        Me._Label4_16.Location = New System.Drawing.Point(16, 24)
        Me._Label4_16.Name = "_Label4_16"
        Me._Label4_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_16.Size = New System.Drawing.Size(41, 25)
        Me._Label4_16.TabIndex = 71
        Me._Label4_16.Text = "W [m]"
        '
        '_Label4_15
        '
        Me._Label4_15.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_15, CType(15, Short))
        Me._Label4_15.Location = New System.Drawing.Point(16, 72)
        Me._Label4_15.Name = "_Label4_15"
        Me._Label4_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_15.Size = New System.Drawing.Size(41, 25)
        Me._Label4_15.TabIndex = 70
        Me._Label4_15.Text = "L [m]"
        '
        '_Label4_14
        '
        Me._Label4_14.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_14, CType(14, Short))
        Me._Label4_14.Location = New System.Drawing.Point(184, 14)
        Me._Label4_14.Name = "_Label4_14"
        Me._Label4_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_14.Size = New System.Drawing.Size(43, 17)
        Me._Label4_14.TabIndex = 69
        Me._Label4_14.Text = "f[mm]"
        '
        '_Label4_13
        '
        Me._Label4_13.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_13, CType(13, Short))
        Me._Label4_13.Location = New System.Drawing.Point(136, 16)
        Me._Label4_13.Name = "_Label4_13"
        Me._Label4_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_13.Size = New System.Drawing.Size(33, 15)
        Me._Label4_13.TabIndex = 68
        Me._Label4_13.Text = "CCD"
        '
        'Line12
        '
        Me.Line12.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line12.Location = New System.Drawing.Point(120, 32)
        Me.Line12.Name = "Line12"
        Me.Line12.Size = New System.Drawing.Size(104, 1)
        Me.Line12.TabIndex = 86
        '
        'Line11
        '
        Me.Line11.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line11.Location = New System.Drawing.Point(176, 16)
        Me.Line11.Name = "Line11"
        Me.Line11.Size = New System.Drawing.Size(1, 88)
        Me.Line11.TabIndex = 87
        '
        'Line10
        '
        Me.Line10.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line10.Location = New System.Drawing.Point(120, 56)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(104, 1)
        Me.Line10.TabIndex = 88
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line9.Location = New System.Drawing.Point(120, 80)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(104, 1)
        Me.Line9.TabIndex = 89
        '
        '_lbl_f_2_0
        '
        Me._lbl_f_2_0.BackColor = System.Drawing.SystemColors.Control
        Me._lbl_f_2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_f_2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_f_2.SetIndex(Me._lbl_f_2_0, CType(0, Short))
        Me._lbl_f_2_0.Location = New System.Drawing.Point(111, 85)
        Me._lbl_f_2_0.Name = "_lbl_f_2_0"
        Me._lbl_f_2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_f_2_0.Size = New System.Drawing.Size(66, 17)
        Me._lbl_f_2_0.TabIndex = 82
        Me._lbl_f_2_0.Text = "1/2型镜头"
        '
        '_lbl_f_3_0
        '
        Me._lbl_f_3_0.BackColor = System.Drawing.SystemColors.Control
        Me._lbl_f_3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_f_3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_f_3.SetIndex(Me._lbl_f_3_0, CType(0, Short))
        Me._lbl_f_3_0.Location = New System.Drawing.Point(111, 61)
        Me._lbl_f_3_0.Name = "_lbl_f_3_0"
        Me._lbl_f_3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_f_3_0.Size = New System.Drawing.Size(66, 17)
        Me._lbl_f_3_0.TabIndex = 80
        Me._lbl_f_3_0.Text = "1/3型镜头"
        '
        '_lbl_f_4_0
        '
        Me._lbl_f_4_0.BackColor = System.Drawing.SystemColors.Control
        Me._lbl_f_4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_f_4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_f_4.SetIndex(Me._lbl_f_4_0, CType(0, Short))
        Me._lbl_f_4_0.Location = New System.Drawing.Point(111, 37)
        Me._lbl_f_4_0.Name = "_lbl_f_4_0"
        Me._lbl_f_4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_f_4_0.Size = New System.Drawing.Size(66, 17)
        Me._lbl_f_4_0.TabIndex = 78
        Me._lbl_f_4_0.Text = "1/4型镜头"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Txt_L_H)
        Me.Frame1.Controls.Add(Me.Txt_L_f)
        Me.Frame1.Controls.Add(Me.Txt_L_W)
        Me.Frame1.Controls.Add(Me._Label4_18)
        Me.Frame1.Controls.Add(Me._lbl_L_2_1)
        Me.Frame1.Controls.Add(Me._Lbl_L3_1)
        Me.Frame1.Controls.Add(Me._lbl_L_4_1)
        Me.Frame1.Controls.Add(Me.Line8)
        Me.Frame1.Controls.Add(Me.Line7)
        Me.Frame1.Controls.Add(Me.Line6)
        Me.Frame1.Controls.Add(Me.Line5)
        Me.Frame1.Controls.Add(Me._Label4_12)
        Me.Frame1.Controls.Add(Me._Label4_11)
        Me.Frame1.Controls.Add(Me._Label4_10)
        Me.Frame1.Controls.Add(Me._Label4_3)
        Me.Frame1.Controls.Add(Me._lbl_L_2_0)
        Me.Frame1.Controls.Add(Me._Lbl_L3_0)
        Me.Frame1.Controls.Add(Me._lbl_L_4_0)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(560, 296)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(241, 113)
        Me.Frame1.TabIndex = 62
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "已知f或W和H求L"
        '
        'Txt_L_H
        '
        Me.Txt_L_H.AcceptsReturn = True
        Me.Txt_L_H.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Txt_L_H.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_L_H.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_L_H.Location = New System.Drawing.Point(64, 69)
        Me.Txt_L_H.MaxLength = 0
        Me.Txt_L_H.Name = "Txt_L_H"
        Me.Txt_L_H.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_L_H.Size = New System.Drawing.Size(41, 21)
        Me.Txt_L_H.TabIndex = 11
        Me.Txt_L_H.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_L_f
        '
        Me.Txt_L_f.AcceptsReturn = True
        Me.Txt_L_f.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Txt_L_f.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_L_f.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_L_f.Location = New System.Drawing.Point(64, 21)
        Me.Txt_L_f.MaxLength = 0
        Me.Txt_L_f.Name = "Txt_L_f"
        Me.Txt_L_f.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_L_f.Size = New System.Drawing.Size(41, 21)
        Me.Txt_L_f.TabIndex = 9
        Me.Txt_L_f.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_L_W
        '
        Me.Txt_L_W.AcceptsReturn = True
        Me.Txt_L_W.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Txt_L_W.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_L_W.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_L_W.Location = New System.Drawing.Point(64, 45)
        Me.Txt_L_W.MaxLength = 0
        Me.Txt_L_W.Name = "Txt_L_W"
        Me.Txt_L_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_L_W.Size = New System.Drawing.Size(41, 21)
        Me.Txt_L_W.TabIndex = 10
        Me.Txt_L_W.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label4_18
        '
        Me._Label4_18.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_18, CType(18, Short))
        Me._Label4_18.Location = New System.Drawing.Point(16, 72)
        Me._Label4_18.Name = "_Label4_18"
        Me._Label4_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_18.Size = New System.Drawing.Size(41, 25)
        Me._Label4_18.TabIndex = 87
        Me._Label4_18.Text = "H [m]"
        '
        '_lbl_L_2_1
        '
        Me._lbl_L_2_1.BackColor = System.Drawing.SystemColors.Control
        Me._lbl_L_2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_L_2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lbl_L_2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_L_2.SetIndex(Me._lbl_L_2_1, CType(1, Short))
        Me._lbl_L_2_1.Location = New System.Drawing.Point(184, 85)
        Me._lbl_L_2_1.Name = "_lbl_L_2_1"
        Me._lbl_L_2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_L_2_1.Size = New System.Drawing.Size(33, 17)
        Me._lbl_L_2_1.TabIndex = 77
        Me._lbl_L_2_1.Text = "0"
        Me._lbl_L_2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_L3_1
        '
        Me._Lbl_L3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_L3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_L3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_L3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_L3.SetIndex(Me._Lbl_L3_1, CType(1, Short))
        Me._Lbl_L3_1.Location = New System.Drawing.Point(184, 61)
        Me._Lbl_L3_1.Name = "_Lbl_L3_1"
        Me._Lbl_L3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_L3_1.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_L3_1.TabIndex = 75
        Me._Lbl_L3_1.Text = "0"
        Me._Lbl_L3_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lbl_L_4_1
        '
        Me._lbl_L_4_1.BackColor = System.Drawing.SystemColors.Control
        Me._lbl_L_4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_L_4_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lbl_L_4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_L_4.SetIndex(Me._lbl_L_4_1, CType(1, Short))
        Me._lbl_L_4_1.Location = New System.Drawing.Point(184, 37)
        Me._lbl_L_4_1.Name = "_lbl_L_4_1"
        Me._lbl_L_4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_L_4_1.Size = New System.Drawing.Size(33, 17)
        Me._lbl_L_4_1.TabIndex = 72
        Me._lbl_L_4_1.Text = "0"
        Me._lbl_L_4_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line8
        '
        Me.Line8.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line8.Location = New System.Drawing.Point(120, 80)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(104, 1)
        Me.Line8.TabIndex = 88
        '
        'Line7
        '
        Me.Line7.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line7.Location = New System.Drawing.Point(120, 56)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(104, 1)
        Me.Line7.TabIndex = 89
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.Location = New System.Drawing.Point(176, 16)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(1, 88)
        Me.Line6.TabIndex = 90
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line5.Location = New System.Drawing.Point(120, 32)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(104, 1)
        Me.Line5.TabIndex = 91
        '
        '_Label4_12
        '
        Me._Label4_12.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_12, CType(12, Short))
        Me._Label4_12.Location = New System.Drawing.Point(136, 16)
        Me._Label4_12.Name = "_Label4_12"
        Me._Label4_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_12.Size = New System.Drawing.Size(33, 17)
        Me._Label4_12.TabIndex = 66
        Me._Label4_12.Text = "CCD"
        '
        '_Label4_11
        '
        Me._Label4_11.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_11, CType(11, Short))
        Me._Label4_11.Location = New System.Drawing.Point(192, 16)
        Me._Label4_11.Name = "_Label4_11"
        Me._Label4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_11.Size = New System.Drawing.Size(32, 17)
        Me._Label4_11.TabIndex = 65
        Me._Label4_11.Text = "L[m]"
        '
        '_Label4_10
        '
        Me._Label4_10.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_10, CType(10, Short))
        Me._Label4_10.Location = New System.Drawing.Point(16, 24)
        Me._Label4_10.Name = "_Label4_10"
        Me._Label4_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_10.Size = New System.Drawing.Size(41, 25)
        Me._Label4_10.TabIndex = 64
        Me._Label4_10.Text = "f [mm]"
        '
        '_Label4_3
        '
        Me._Label4_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
        Me._Label4_3.Location = New System.Drawing.Point(16, 48)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_3.Size = New System.Drawing.Size(41, 25)
        Me._Label4_3.TabIndex = 63
        Me._Label4_3.Text = "W [m]"
        '
        '_lbl_L_2_0
        '
        Me._lbl_L_2_0.BackColor = System.Drawing.SystemColors.Control
        Me._lbl_L_2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_L_2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_L_2.SetIndex(Me._lbl_L_2_0, CType(0, Short))
        Me._lbl_L_2_0.Location = New System.Drawing.Point(111, 85)
        Me._lbl_L_2_0.Name = "_lbl_L_2_0"
        Me._lbl_L_2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_L_2_0.Size = New System.Drawing.Size(66, 17)
        Me._lbl_L_2_0.TabIndex = 76
        Me._lbl_L_2_0.Text = "1/2型镜头"
        '
        '_Lbl_L3_0
        '
        Me._Lbl_L3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_L3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_L3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_L3.SetIndex(Me._Lbl_L3_0, CType(0, Short))
        Me._Lbl_L3_0.Location = New System.Drawing.Point(111, 61)
        Me._Lbl_L3_0.Name = "_Lbl_L3_0"
        Me._Lbl_L3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_L3_0.Size = New System.Drawing.Size(66, 19)
        Me._Lbl_L3_0.TabIndex = 74
        Me._Lbl_L3_0.Text = "1/3型镜头"
        '
        '_lbl_L_4_0
        '
        Me._lbl_L_4_0.BackColor = System.Drawing.SystemColors.Control
        Me._lbl_L_4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_L_4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_L_4.SetIndex(Me._lbl_L_4_0, CType(0, Short))
        Me._lbl_L_4_0.Location = New System.Drawing.Point(111, 37)
        Me._lbl_L_4_0.Name = "_lbl_L_4_0"
        Me._lbl_L_4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_L_4_0.Size = New System.Drawing.Size(66, 17)
        Me._lbl_L_4_0.TabIndex = 73
        Me._lbl_L_4_0.Text = "1/4型镜头"
        '
        'FraAngle
        '
        Me.FraAngle.BackColor = System.Drawing.SystemColors.Control
        Me.FraAngle.Controls.Add(Me.Label9)
        Me.FraAngle.Controls.Add(Me.Label10)
        Me.FraAngle.Controls.Add(Me.Label7)
        Me.FraAngle.Controls.Add(Me.Label8)
        Me.FraAngle.Controls.Add(Me.Label6)
        Me.FraAngle.Controls.Add(Me.Label5)
        Me.FraAngle.Controls.Add(Me.Txt_ang_L)
        Me.FraAngle.Controls.Add(Me.Txt_ang_f)
        Me.FraAngle.Controls.Add(Me._Line4_6)
        Me.FraAngle.Controls.Add(Me._Line4_5)
        Me.FraAngle.Controls.Add(Me._Line4_4)
        Me.FraAngle.Controls.Add(Me._Line4_3)
        Me.FraAngle.Controls.Add(Me._Line4_1)
        Me.FraAngle.Controls.Add(Me._Line4_0)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_2_6)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_2_5)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_2_4)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_2_3)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_2_2)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_2_1)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_2_0)
        Me.FraAngle.Controls.Add(Me.Line3)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_3_6)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_3_5)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_3_4)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_3_3)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_3_2)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_3_1)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_3_0)
        Me.FraAngle.Controls.Add(Me.Line2)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_4_6)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_4_5)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_4_4)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_4_3)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_4_2)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_4_1)
        Me.FraAngle.Controls.Add(Me._Lbl_angle_4_0)
        Me.FraAngle.Controls.Add(Me._Line1_0)
        Me.FraAngle.Controls.Add(Me._Label4_9)
        Me.FraAngle.Controls.Add(Me._Label4_8)
        Me.FraAngle.Controls.Add(Me._Label4_7)
        Me.FraAngle.Controls.Add(Me._Label4_6)
        Me.FraAngle.Controls.Add(Me._Label4_2)
        Me.FraAngle.Controls.Add(Me._Label4_1)
        Me.FraAngle.Controls.Add(Me._Label4_0)
        Me.FraAngle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FraAngle.Location = New System.Drawing.Point(24, 290)
        Me.FraAngle.Name = "FraAngle"
        Me.FraAngle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FraAngle.Size = New System.Drawing.Size(521, 119)
        Me.FraAngle.TabIndex = 31
        Me.FraAngle.TabStop = False
        Me.FraAngle.Text = "视角 ［已知f和L 求W和H 角度］"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(451, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(38, 18)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "[度]"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(444, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(71, 18)
        Me.Label10.TabIndex = 69
        Me.Label10.Text = "对角线视角"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(374, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(33, 16)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "[度]"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(367, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(64, 18)
        Me.Label8.TabIndex = 67
        Me.Label8.Text = "高度视角"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(309, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(33, 16)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "[度]"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(236, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(50, 18)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "长度[m]"
        '
        'Txt_ang_L
        '
        Me.Txt_ang_L.AcceptsReturn = True
        Me.Txt_ang_L.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Txt_ang_L.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_ang_L.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_ang_L.Location = New System.Drawing.Point(56, 46)
        Me.Txt_ang_L.MaxLength = 0
        Me.Txt_ang_L.Name = "Txt_ang_L"
        Me.Txt_ang_L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_ang_L.Size = New System.Drawing.Size(41, 21)
        Me.Txt_ang_L.TabIndex = 8
        Me.Txt_ang_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_ang_f
        '
        Me.Txt_ang_f.AcceptsReturn = True
        Me.Txt_ang_f.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Txt_ang_f.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_ang_f.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_ang_f.Location = New System.Drawing.Point(56, 22)
        Me.Txt_ang_f.MaxLength = 0
        Me.Txt_ang_f.Name = "Txt_ang_f"
        Me.Txt_ang_f.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_ang_f.Size = New System.Drawing.Size(41, 21)
        Me.Txt_ang_f.TabIndex = 7
        Me.Txt_ang_f.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Line4_6
        '
        Me._Line4_6.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.SetIndex(Me._Line4_6, CType(6, Short))
        Me._Line4_6.Location = New System.Drawing.Point(437, 28)
        Me._Line4_6.Name = "_Line4_6"
        Me._Line4_6.Size = New System.Drawing.Size(1, 88)
        Me._Line4_6.TabIndex = 9
        '
        '_Line4_5
        '
        Me._Line4_5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.SetIndex(Me._Line4_5, CType(5, Short))
        Me._Line4_5.Location = New System.Drawing.Point(365, 25)
        Me._Line4_5.Name = "_Line4_5"
        Me._Line4_5.Size = New System.Drawing.Size(1, 88)
        Me._Line4_5.TabIndex = 10
        '
        '_Line4_4
        '
        Me._Line4_4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.SetIndex(Me._Line4_4, CType(4, Short))
        Me._Line4_4.Location = New System.Drawing.Point(302, 26)
        Me._Line4_4.Name = "_Line4_4"
        Me._Line4_4.Size = New System.Drawing.Size(1, 88)
        Me._Line4_4.TabIndex = 11
        '
        '_Line4_3
        '
        Me._Line4_3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.SetIndex(Me._Line4_3, CType(3, Short))
        Me._Line4_3.Location = New System.Drawing.Point(231, 28)
        Me._Line4_3.Name = "_Line4_3"
        Me._Line4_3.Size = New System.Drawing.Size(1, 88)
        Me._Line4_3.TabIndex = 12
        '
        '_Line4_1
        '
        Me._Line4_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.SetIndex(Me._Line4_1, CType(1, Short))
        Me._Line4_1.Location = New System.Drawing.Point(192, 28)
        Me._Line4_1.Name = "_Line4_1"
        Me._Line4_1.Size = New System.Drawing.Size(1, 88)
        Me._Line4_1.TabIndex = 13
        '
        '_Line4_0
        '
        Me._Line4_0.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.SetIndex(Me._Line4_0, CType(0, Short))
        Me._Line4_0.Location = New System.Drawing.Point(152, 28)
        Me._Line4_0.Name = "_Line4_0"
        Me._Line4_0.Size = New System.Drawing.Size(1, 88)
        Me._Line4_0.TabIndex = 14
        '
        '_Lbl_angle_2_6
        '
        Me._Lbl_angle_2_6.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_2.SetIndex(Me._Lbl_angle_2_6, CType(6, Short))
        Me._Lbl_angle_2_6.Location = New System.Drawing.Point(456, 99)
        Me._Lbl_angle_2_6.Name = "_Lbl_angle_2_6"
        Me._Lbl_angle_2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_2_6.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_2_6.TabIndex = 61
        Me._Lbl_angle_2_6.Text = "0"
        Me._Lbl_angle_2_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_2_5
        '
        Me._Lbl_angle_2_5.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_2.SetIndex(Me._Lbl_angle_2_5, CType(5, Short))
        Me._Lbl_angle_2_5.Location = New System.Drawing.Point(387, 99)
        Me._Lbl_angle_2_5.Name = "_Lbl_angle_2_5"
        Me._Lbl_angle_2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_2_5.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_2_5.TabIndex = 60
        Me._Lbl_angle_2_5.Text = "0"
        Me._Lbl_angle_2_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_2_4
        '
        Me._Lbl_angle_2_4.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_2.SetIndex(Me._Lbl_angle_2_4, CType(4, Short))
        Me._Lbl_angle_2_4.Location = New System.Drawing.Point(316, 99)
        Me._Lbl_angle_2_4.Name = "_Lbl_angle_2_4"
        Me._Lbl_angle_2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_2_4.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_2_4.TabIndex = 59
        Me._Lbl_angle_2_4.Text = "0"
        Me._Lbl_angle_2_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_2_3
        '
        Me._Lbl_angle_2_3.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_2.SetIndex(Me._Lbl_angle_2_3, CType(3, Short))
        Me._Lbl_angle_2_3.Location = New System.Drawing.Point(251, 99)
        Me._Lbl_angle_2_3.Name = "_Lbl_angle_2_3"
        Me._Lbl_angle_2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_2_3.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_2_3.TabIndex = 58
        Me._Lbl_angle_2_3.Text = "0"
        Me._Lbl_angle_2_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_2_2
        '
        Me._Lbl_angle_2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_2.SetIndex(Me._Lbl_angle_2_2, CType(2, Short))
        Me._Lbl_angle_2_2.Location = New System.Drawing.Point(199, 99)
        Me._Lbl_angle_2_2.Name = "_Lbl_angle_2_2"
        Me._Lbl_angle_2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_2_2.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_2_2.TabIndex = 57
        Me._Lbl_angle_2_2.Text = "0"
        Me._Lbl_angle_2_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_2_1
        '
        Me._Lbl_angle_2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_2.SetIndex(Me._Lbl_angle_2_1, CType(1, Short))
        Me._Lbl_angle_2_1.Location = New System.Drawing.Point(152, 99)
        Me._Lbl_angle_2_1.Name = "_Lbl_angle_2_1"
        Me._Lbl_angle_2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_2_1.Size = New System.Drawing.Size(41, 17)
        Me._Lbl_angle_2_1.TabIndex = 56
        Me._Lbl_angle_2_1.Text = "0"
        Me._Lbl_angle_2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_2_0
        '
        Me._Lbl_angle_2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_2.SetIndex(Me._Lbl_angle_2_0, CType(0, Short))
        Me._Lbl_angle_2_0.Location = New System.Drawing.Point(94, 99)
        Me._Lbl_angle_2_0.Name = "_Lbl_angle_2_0"
        Me._Lbl_angle_2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_2_0.Size = New System.Drawing.Size(62, 14)
        Me._Lbl_angle_2_0.TabIndex = 55
        Me._Lbl_angle_2_0.Text = "1/2型镜头"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(104, 96)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(408, 1)
        Me.Line3.TabIndex = 62
        '
        '_Lbl_angle_3_6
        '
        Me._Lbl_angle_3_6.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_3_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_3_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_3.SetIndex(Me._Lbl_angle_3_6, CType(6, Short))
        Me._Lbl_angle_3_6.Location = New System.Drawing.Point(456, 80)
        Me._Lbl_angle_3_6.Name = "_Lbl_angle_3_6"
        Me._Lbl_angle_3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_3_6.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_3_6.TabIndex = 54
        Me._Lbl_angle_3_6.Text = "0"
        Me._Lbl_angle_3_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_3_5
        '
        Me._Lbl_angle_3_5.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_3_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_3.SetIndex(Me._Lbl_angle_3_5, CType(5, Short))
        Me._Lbl_angle_3_5.Location = New System.Drawing.Point(387, 80)
        Me._Lbl_angle_3_5.Name = "_Lbl_angle_3_5"
        Me._Lbl_angle_3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_3_5.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_3_5.TabIndex = 53
        Me._Lbl_angle_3_5.Text = "0"
        Me._Lbl_angle_3_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_3_4
        '
        Me._Lbl_angle_3_4.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_3.SetIndex(Me._Lbl_angle_3_4, CType(4, Short))
        Me._Lbl_angle_3_4.Location = New System.Drawing.Point(316, 80)
        Me._Lbl_angle_3_4.Name = "_Lbl_angle_3_4"
        Me._Lbl_angle_3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_3_4.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_3_4.TabIndex = 52
        Me._Lbl_angle_3_4.Text = "0"
        Me._Lbl_angle_3_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_3_3
        '
        Me._Lbl_angle_3_3.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_3.SetIndex(Me._Lbl_angle_3_3, CType(3, Short))
        Me._Lbl_angle_3_3.Location = New System.Drawing.Point(251, 80)
        Me._Lbl_angle_3_3.Name = "_Lbl_angle_3_3"
        Me._Lbl_angle_3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_3_3.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_3_3.TabIndex = 51
        Me._Lbl_angle_3_3.Text = "0"
        Me._Lbl_angle_3_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_3_2
        '
        Me._Lbl_angle_3_2.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_3.SetIndex(Me._Lbl_angle_3_2, CType(2, Short))
        Me._Lbl_angle_3_2.Location = New System.Drawing.Point(199, 80)
        Me._Lbl_angle_3_2.Name = "_Lbl_angle_3_2"
        Me._Lbl_angle_3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_3_2.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_3_2.TabIndex = 50
        Me._Lbl_angle_3_2.Text = "0"
        Me._Lbl_angle_3_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_3_1
        '
        Me._Lbl_angle_3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_3.SetIndex(Me._Lbl_angle_3_1, CType(1, Short))
        Me._Lbl_angle_3_1.Location = New System.Drawing.Point(152, 80)
        Me._Lbl_angle_3_1.Name = "_Lbl_angle_3_1"
        Me._Lbl_angle_3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_3_1.Size = New System.Drawing.Size(41, 17)
        Me._Lbl_angle_3_1.TabIndex = 49
        Me._Lbl_angle_3_1.Text = "0"
        Me._Lbl_angle_3_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_3_0
        '
        Me._Lbl_angle_3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_3.SetIndex(Me._Lbl_angle_3_0, CType(0, Short))
        Me._Lbl_angle_3_0.Location = New System.Drawing.Point(94, 80)
        Me._Lbl_angle_3_0.Name = "_Lbl_angle_3_0"
        Me._Lbl_angle_3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_3_0.Size = New System.Drawing.Size(64, 16)
        Me._Lbl_angle_3_0.TabIndex = 48
        Me._Lbl_angle_3_0.Text = "1/3型镜头"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(104, 72)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(408, 1)
        Me.Line2.TabIndex = 63
        '
        '_Lbl_angle_4_6
        '
        Me._Lbl_angle_4_6.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_4_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_4_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_4_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_4.SetIndex(Me._Lbl_angle_4_6, CType(6, Short))
        Me._Lbl_angle_4_6.Location = New System.Drawing.Point(456, 56)
        Me._Lbl_angle_4_6.Name = "_Lbl_angle_4_6"
        Me._Lbl_angle_4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_4_6.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_4_6.TabIndex = 47
        Me._Lbl_angle_4_6.Text = "0"
        Me._Lbl_angle_4_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_4_5
        '
        Me._Lbl_angle_4_5.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_4_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_4_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_4_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_4.SetIndex(Me._Lbl_angle_4_5, CType(5, Short))
        Me._Lbl_angle_4_5.Location = New System.Drawing.Point(387, 56)
        Me._Lbl_angle_4_5.Name = "_Lbl_angle_4_5"
        Me._Lbl_angle_4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_4_5.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_4_5.TabIndex = 46
        Me._Lbl_angle_4_5.Text = "0"
        Me._Lbl_angle_4_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_4_4
        '
        Me._Lbl_angle_4_4.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_4_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_4_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_4.SetIndex(Me._Lbl_angle_4_4, CType(4, Short))
        Me._Lbl_angle_4_4.Location = New System.Drawing.Point(316, 56)
        Me._Lbl_angle_4_4.Name = "_Lbl_angle_4_4"
        Me._Lbl_angle_4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_4_4.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_4_4.TabIndex = 45
        Me._Lbl_angle_4_4.Text = "0"
        Me._Lbl_angle_4_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_4_3
        '
        Me._Lbl_angle_4_3.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_4_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_4.SetIndex(Me._Lbl_angle_4_3, CType(3, Short))
        Me._Lbl_angle_4_3.Location = New System.Drawing.Point(251, 56)
        Me._Lbl_angle_4_3.Name = "_Lbl_angle_4_3"
        Me._Lbl_angle_4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_4_3.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_4_3.TabIndex = 44
        Me._Lbl_angle_4_3.Text = "0"
        Me._Lbl_angle_4_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_4_2
        '
        Me._Lbl_angle_4_2.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_4.SetIndex(Me._Lbl_angle_4_2, CType(2, Short))
        Me._Lbl_angle_4_2.Location = New System.Drawing.Point(199, 56)
        Me._Lbl_angle_4_2.Name = "_Lbl_angle_4_2"
        Me._Lbl_angle_4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_4_2.Size = New System.Drawing.Size(33, 17)
        Me._Lbl_angle_4_2.TabIndex = 43
        Me._Lbl_angle_4_2.Text = "0"
        Me._Lbl_angle_4_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_4_1
        '
        Me._Lbl_angle_4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_4_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Lbl_angle_4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_4.SetIndex(Me._Lbl_angle_4_1, CType(1, Short))
        Me._Lbl_angle_4_1.Location = New System.Drawing.Point(152, 56)
        Me._Lbl_angle_4_1.Name = "_Lbl_angle_4_1"
        Me._Lbl_angle_4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_4_1.Size = New System.Drawing.Size(41, 17)
        Me._Lbl_angle_4_1.TabIndex = 42
        Me._Lbl_angle_4_1.Text = "0"
        Me._Lbl_angle_4_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Lbl_angle_4_0
        '
        Me._Lbl_angle_4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Lbl_angle_4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lbl_angle_4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_angle_4.SetIndex(Me._Lbl_angle_4_0, CType(0, Short))
        Me._Lbl_angle_4_0.Location = New System.Drawing.Point(94, 56)
        Me._Lbl_angle_4_0.Name = "_Lbl_angle_4_0"
        Me._Lbl_angle_4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lbl_angle_4_0.Size = New System.Drawing.Size(64, 17)
        Me._Lbl_angle_4_0.TabIndex = 41
        Me._Lbl_angle_4_0.Text = "1/4型镜头"
        '
        '_Line1_0
        '
        Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.SetIndex(Me._Line1_0, CType(0, Short))
        Me._Line1_0.Location = New System.Drawing.Point(104, 51)
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.Size = New System.Drawing.Size(408, 1)
        Me._Line1_0.TabIndex = 64
        '
        '_Label4_9
        '
        Me._Label4_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_9, CType(9, Short))
        Me._Label4_9.Location = New System.Drawing.Point(152, 31)
        Me._Label4_9.Name = "_Label4_9"
        Me._Label4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_9.Size = New System.Drawing.Size(34, 16)
        Me._Label4_9.TabIndex = 40
        Me._Label4_9.Text = "W[m]"
        '
        '_Label4_8
        '
        Me._Label4_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_8, CType(8, Short))
        Me._Label4_8.Location = New System.Drawing.Point(193, 30)
        Me._Label4_8.Name = "_Label4_8"
        Me._Label4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_8.Size = New System.Drawing.Size(34, 17)
        Me._Label4_8.TabIndex = 39
        Me._Label4_8.Text = "H[m]"
        '
        '_Label4_7
        '
        Me._Label4_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_7, CType(7, Short))
        Me._Label4_7.Location = New System.Drawing.Point(233, 17)
        Me._Label4_7.Name = "_Label4_7"
        Me._Label4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_7.Size = New System.Drawing.Size(72, 16)
        Me._Label4_7.TabIndex = 38
        Me._Label4_7.Text = "物体对角线"
        '
        '_Label4_6
        '
        Me._Label4_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_6, CType(6, Short))
        Me._Label4_6.Location = New System.Drawing.Point(302, 17)
        Me._Label4_6.Name = "_Label4_6"
        Me._Label4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_6.Size = New System.Drawing.Size(64, 18)
        Me._Label4_6.TabIndex = 37
        Me._Label4_6.Text = "宽度视角"
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        Me._Label4_2.Location = New System.Drawing.Point(104, 31)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(33, 17)
        Me._Label4_2.TabIndex = 34
        Me._Label4_2.Text = "CCD"
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        Me._Label4_1.Location = New System.Drawing.Point(16, 48)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(41, 25)
        Me._Label4_1.TabIndex = 33
        Me._Label4_1.Text = "L [m]"
        '
        '_Label4_0
        '
        Me._Label4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
        Me._Label4_0.Location = New System.Drawing.Point(16, 24)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(41, 25)
        Me._Label4_0.TabIndex = 32
        Me._Label4_0.Text = "f [mm]"
        '
        'Fraillumination
        '
        Me.Fraillumination.BackColor = System.Drawing.SystemColors.Control
        Me.Fraillumination.Controls.Add(Me.Txt_F1)
        Me.Fraillumination.Controls.Add(Me.Txt_F0)
        Me.Fraillumination.Controls.Add(Me.Txtillumination_M1)
        Me.Fraillumination.Controls.Add(Me.Txtillumination_M0)
        Me.Fraillumination.Controls.Add(Me._Label2_2)
        Me.Fraillumination.Controls.Add(Me._Label1_3)
        Me.Fraillumination.Controls.Add(Me._Label1_2)
        Me.Fraillumination.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fraillumination.Location = New System.Drawing.Point(560, 32)
        Me.Fraillumination.Name = "Fraillumination"
        Me.Fraillumination.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fraillumination.Size = New System.Drawing.Size(241, 137)
        Me.Fraillumination.TabIndex = 26
        Me.Fraillumination.TabStop = False
        Me.Fraillumination.Text = "最低照度换算"
        '
        'Txt_F1
        '
        Me.Txt_F1.AcceptsReturn = True
        Me.Txt_F1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Txt_F1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_F1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_F1.Location = New System.Drawing.Point(152, 77)
        Me.Txt_F1.MaxLength = 0
        Me.Txt_F1.Name = "Txt_F1"
        Me.Txt_F1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_F1.Size = New System.Drawing.Size(41, 21)
        Me.Txt_F1.TabIndex = 3
        Me.Txt_F1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_F0
        '
        Me.Txt_F0.AcceptsReturn = True
        Me.Txt_F0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Txt_F0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_F0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_F0.Location = New System.Drawing.Point(152, 21)
        Me.Txt_F0.MaxLength = 0
        Me.Txt_F0.Name = "Txt_F0"
        Me.Txt_F0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_F0.Size = New System.Drawing.Size(41, 21)
        Me.Txt_F0.TabIndex = 2
        Me.Txt_F0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txtillumination_M1
        '
        Me.Txtillumination_M1.AcceptsReturn = True
        Me.Txtillumination_M1.BackColor = System.Drawing.Color.Cyan
        Me.Txtillumination_M1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txtillumination_M1.Enabled = False
        Me.Txtillumination_M1.ForeColor = System.Drawing.Color.Blue
        Me.Txtillumination_M1.Location = New System.Drawing.Point(48, 77)
        Me.Txtillumination_M1.MaxLength = 0
        Me.Txtillumination_M1.Name = "Txtillumination_M1"
        Me.Txtillumination_M1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txtillumination_M1.Size = New System.Drawing.Size(41, 21)
        Me.Txtillumination_M1.TabIndex = 27
        Me.Txtillumination_M1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txtillumination_M0
        '
        Me.Txtillumination_M0.AcceptsReturn = True
        Me.Txtillumination_M0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Txtillumination_M0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txtillumination_M0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txtillumination_M0.Location = New System.Drawing.Point(48, 22)
        Me.Txtillumination_M0.MaxLength = 0
        Me.Txtillumination_M0.Name = "Txtillumination_M0"
        Me.Txtillumination_M0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txtillumination_M0.Size = New System.Drawing.Size(41, 21)
        Me.Txtillumination_M0.TabIndex = 1
        Me.Txtillumination_M0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(32, 77)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(17, 17)
        Me._Label2_2.TabIndex = 30
        Me._Label2_2.Text = "="
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(96, 80)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(57, 17)
        Me._Label1_3.TabIndex = 29
        Me._Label1_3.Text = "Lux at F"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(96, 24)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(65, 17)
        Me._Label1_2.TabIndex = 28
        Me._Label1_2.Text = "Lux at F"
        '
        'ChkCameraSelect
        '
        Me.ChkCameraSelect.BackColor = System.Drawing.SystemColors.Control
        Me.ChkCameraSelect.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkCameraSelect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkCameraSelect.Location = New System.Drawing.Point(48, 416)
        Me.ChkCameraSelect.Name = "ChkCameraSelect"
        Me.ChkCameraSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkCameraSelect.Size = New System.Drawing.Size(97, 17)
        Me.ChkCameraSelect.TabIndex = 12
        Me.ChkCameraSelect.Text = "镜头选择"
        Me.ChkCameraSelect.UseVisualStyleBackColor = False
        '
        'FraCameraSlect
        '
        Me.FraCameraSlect.BackColor = System.Drawing.SystemColors.Control
        Me.FraCameraSlect.Controls.Add(Me.FraLens)
        Me.FraCameraSlect.Controls.Add(Me.FraCameraType)
        Me.FraCameraSlect.Controls.Add(Me.LblPic_ab)
        Me.FraCameraSlect.Controls.Add(Me.LblPic_a)
        Me.FraCameraSlect.Controls.Add(Me.LblPic_b)
        Me.FraCameraSlect.Controls.Add(Me.Lblfmin)
        Me.FraCameraSlect.Controls.Add(Me.Lblfmax)
        Me.FraCameraSlect.Controls.Add(Me.Lblccd)
        Me.FraCameraSlect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FraCameraSlect.Location = New System.Drawing.Point(24, 416)
        Me.FraCameraSlect.Name = "FraCameraSlect"
        Me.FraCameraSlect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FraCameraSlect.Size = New System.Drawing.Size(777, 177)
        Me.FraCameraSlect.TabIndex = 0
        Me.FraCameraSlect.TabStop = False
        '
        'FraLens
        '
        Me.FraLens.BackColor = System.Drawing.SystemColors.Control
        Me.FraLens.Controls.Add(Me.LstLens)
        Me.FraLens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FraLens.Location = New System.Drawing.Point(336, 24)
        Me.FraLens.Name = "FraLens"
        Me.FraLens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FraLens.Size = New System.Drawing.Size(153, 137)
        Me.FraLens.TabIndex = 19
        Me.FraLens.TabStop = False
        Me.FraLens.Text = "镜头类型"
        '
        'LstLens
        '
        Me.LstLens.BackColor = System.Drawing.SystemColors.Window
        Me.LstLens.Cursor = System.Windows.Forms.Cursors.Default
        Me.LstLens.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LstLens.ItemHeight = 15
        Me.LstLens.Location = New System.Drawing.Point(8, 16)
        Me.LstLens.Name = "LstLens"
        Me.LstLens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LstLens.Size = New System.Drawing.Size(129, 109)
        Me.LstLens.Sorted = True
        Me.LstLens.TabIndex = 17
        '
        'FraCameraType
        '
        Me.FraCameraType.BackColor = System.Drawing.SystemColors.Control
        Me.FraCameraType.Controls.Add(Me.LstCamera)
        Me.FraCameraType.Controls.Add(Me._OptCameraType_2)
        Me.FraCameraType.Controls.Add(Me._OptCameraType_1)
        Me.FraCameraType.Controls.Add(Me._OptCameraType_0)
        Me.FraCameraType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FraCameraType.Location = New System.Drawing.Point(16, 24)
        Me.FraCameraType.Name = "FraCameraType"
        Me.FraCameraType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FraCameraType.Size = New System.Drawing.Size(305, 137)
        Me.FraCameraType.TabIndex = 18
        Me.FraCameraType.TabStop = False
        Me.FraCameraType.Text = "摄像机类型"
        '
        'LstCamera
        '
        Me.LstCamera.BackColor = System.Drawing.SystemColors.Window
        Me.LstCamera.Cursor = System.Windows.Forms.Cursors.Default
        Me.LstCamera.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LstCamera.ItemHeight = 15
        Me.LstCamera.Location = New System.Drawing.Point(160, 16)
        Me.LstCamera.Name = "LstCamera"
        Me.LstCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LstCamera.Size = New System.Drawing.Size(129, 109)
        Me.LstCamera.Sorted = True
        Me.LstCamera.TabIndex = 16
        '
        '_OptCameraType_2
        '
        Me._OptCameraType_2.BackColor = System.Drawing.SystemColors.Control
        Me._OptCameraType_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._OptCameraType_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptCameraType.SetIndex(Me._OptCameraType_2, CType(2, Short))
        Me._OptCameraType_2.Location = New System.Drawing.Point(16, 88)
        Me._OptCameraType_2.Name = "_OptCameraType_2"
        Me._OptCameraType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OptCameraType_2.Size = New System.Drawing.Size(129, 25)
        Me._OptCameraType_2.TabIndex = 15
        Me._OptCameraType_2.TabStop = True
        Me._OptCameraType_2.Text = "一体化快球"
        Me._OptCameraType_2.UseVisualStyleBackColor = False
        '
        '_OptCameraType_1
        '
        Me._OptCameraType_1.BackColor = System.Drawing.SystemColors.Control
        Me._OptCameraType_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._OptCameraType_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptCameraType.SetIndex(Me._OptCameraType_1, CType(1, Short))
        Me._OptCameraType_1.Location = New System.Drawing.Point(16, 56)
        Me._OptCameraType_1.Name = "_OptCameraType_1"
        Me._OptCameraType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OptCameraType_1.Size = New System.Drawing.Size(145, 25)
        Me._OptCameraType_1.TabIndex = 14
        Me._OptCameraType_1.TabStop = True
        Me._OptCameraType_1.Text = "固定半球"
        Me._OptCameraType_1.UseVisualStyleBackColor = False
        '
        '_OptCameraType_0
        '
        Me._OptCameraType_0.BackColor = System.Drawing.SystemColors.Control
        Me._OptCameraType_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._OptCameraType_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptCameraType.SetIndex(Me._OptCameraType_0, CType(0, Short))
        Me._OptCameraType_0.Location = New System.Drawing.Point(16, 25)
        Me._OptCameraType_0.Name = "_OptCameraType_0"
        Me._OptCameraType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OptCameraType_0.Size = New System.Drawing.Size(137, 25)
        Me._OptCameraType_0.TabIndex = 13
        Me._OptCameraType_0.TabStop = True
        Me._OptCameraType_0.Text = "固定抢式"
        Me._OptCameraType_0.UseVisualStyleBackColor = False
        '
        'LblPic_ab
        '
        Me.LblPic_ab.BackColor = System.Drawing.SystemColors.Control
        Me.LblPic_ab.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblPic_ab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblPic_ab.Location = New System.Drawing.Point(504, 144)
        Me.LblPic_ab.Name = "LblPic_ab"
        Me.LblPic_ab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblPic_ab.Size = New System.Drawing.Size(225, 17)
        Me.LblPic_ab.TabIndex = 25
        Me.LblPic_ab.Text = "/(a*b)/1百万:"
        '
        'LblPic_a
        '
        Me.LblPic_a.BackColor = System.Drawing.SystemColors.Control
        Me.LblPic_a.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblPic_a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblPic_a.Location = New System.Drawing.Point(504, 96)
        Me.LblPic_a.Name = "LblPic_a"
        Me.LblPic_a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblPic_a.Size = New System.Drawing.Size(209, 24)
        Me.LblPic_a.TabIndex = 24
        Me.LblPic_a.Text = "/有效像素(a):"
        '
        'LblPic_b
        '
        Me.LblPic_b.BackColor = System.Drawing.SystemColors.Control
        Me.LblPic_b.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblPic_b.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblPic_b.Location = New System.Drawing.Point(504, 120)
        Me.LblPic_b.Name = "LblPic_b"
        Me.LblPic_b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblPic_b.Size = New System.Drawing.Size(121, 17)
        Me.LblPic_b.TabIndex = 23
        Me.LblPic_b.Text = "/有效像素 (b):"
        '
        'Lblfmin
        '
        Me.Lblfmin.BackColor = System.Drawing.SystemColors.Control
        Me.Lblfmin.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lblfmin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lblfmin.Location = New System.Drawing.Point(504, 48)
        Me.Lblfmin.Name = "Lblfmin"
        Me.Lblfmin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lblfmin.Size = New System.Drawing.Size(121, 17)
        Me.Lblfmin.TabIndex = 22
        Me.Lblfmin.Text = "/最小焦距 [mm]:"
        '
        'Lblfmax
        '
        Me.Lblfmax.BackColor = System.Drawing.SystemColors.Control
        Me.Lblfmax.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lblfmax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lblfmax.Location = New System.Drawing.Point(504, 72)
        Me.Lblfmax.Name = "Lblfmax"
        Me.Lblfmax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lblfmax.Size = New System.Drawing.Size(153, 17)
        Me.Lblfmax.TabIndex = 21
        Me.Lblfmax.Text = "/最大焦距[mm]:"
        '
        'Lblccd
        '
        Me.Lblccd.BackColor = System.Drawing.SystemColors.Control
        Me.Lblccd.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lblccd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lblccd.Location = New System.Drawing.Point(504, 24)
        Me.Lblccd.Name = "Lblccd"
        Me.Lblccd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lblccd.Size = New System.Drawing.Size(121, 17)
        Me.Lblccd.TabIndex = 20
        Me.Lblccd.Text = "/CCD尺寸 :"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(608, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(201, 17)
        Me.Label3.TabIndex = 86
        Me.Label3.Text = "Northwind Vision Group"
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = My.Resources.Resources.JPEG_zhongwen
        Me.Image1.Location = New System.Drawing.Point(24, 8)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(521, 272)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.TabIndex = 87
        Me.Image1.TabStop = False
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(810, 605)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.FraAngle)
        Me.Controls.Add(Me.Fraillumination)
        Me.Controls.Add(Me.ChkCameraSelect)
        Me.Controls.Add(Me.FraCameraSlect)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(72, 100)
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "LensCalculater"
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.FraAngle.ResumeLayout(False)
        Me.FraAngle.PerformLayout()
        Me.Fraillumination.ResumeLayout(False)
        Me.Fraillumination.PerformLayout()
        Me.FraCameraSlect.ResumeLayout(False)
        Me.FraLens.ResumeLayout(False)
        Me.FraCameraType.ResumeLayout(False)
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lbl_L3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lbl_angle_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lbl_angle_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lbl_angle_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptCameraType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_L_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_L_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_f_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_f_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_f_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
