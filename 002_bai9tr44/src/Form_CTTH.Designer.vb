<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_CTTH
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button_thuong1 = New System.Windows.Forms.Button()
        Me.Button_tich1 = New System.Windows.Forms.Button()
        Me.Button_hieu1 = New System.Windows.Forms.Button()
        Me.Button_tong1 = New System.Windows.Forms.Button()
        Me.TextBox_kq1 = New System.Windows.Forms.TextBox()
        Me.TextBox_nhapb1 = New System.Windows.Forms.TextBox()
        Me.TextBox_nhapa1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_Nhapa1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button_kq2 = New System.Windows.Forms.Button()
        Me.TextBox_kq2 = New System.Windows.Forms.TextBox()
        Me.TextBox_nhapb2 = New System.Windows.Forms.TextBox()
        Me.TextBox_nhapa2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox_kq3 = New System.Windows.Forms.TextBox()
        Me.Button_kq3 = New System.Windows.Forms.Button()
        Me.TextBox_nhapn3 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button_kq5 = New System.Windows.Forms.Button()
        Me.TextBox_kq5 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox_nhapc5 = New System.Windows.Forms.TextBox()
        Me.TextBox_nhapb5 = New System.Windows.Forms.TextBox()
        Me.TextBox_nhapa5 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox_dientich = New System.Windows.Forms.TextBox()
        Me.TextBox_chuvi = New System.Windows.Forms.TextBox()
        Me.Button_dientich = New System.Windows.Forms.Button()
        Me.Button_chuvi = New System.Windows.Forms.Button()
        Me.TextBox_nhapr6 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button_thuong4 = New System.Windows.Forms.Button()
        Me.Button_tich4 = New System.Windows.Forms.Button()
        Me.Button_hieu4 = New System.Windows.Forms.Button()
        Me.Button_tong4 = New System.Windows.Forms.Button()
        Me.TextBox_kq4 = New System.Windows.Forms.TextBox()
        Me.TextBox_nhapb4 = New System.Windows.Forms.TextBox()
        Me.TextBox_nhapa4 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(207, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(292, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CHƯƠNG TRÌNH TỔNG HỢP"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button_thuong1)
        Me.GroupBox1.Controls.Add(Me.Button_tich1)
        Me.GroupBox1.Controls.Add(Me.Button_hieu1)
        Me.GroupBox1.Controls.Add(Me.Button_tong1)
        Me.GroupBox1.Controls.Add(Me.TextBox_kq1)
        Me.GroupBox1.Controls.Add(Me.TextBox_nhapb1)
        Me.GroupBox1.Controls.Add(Me.TextBox_nhapa1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label_Nhapa1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkViolet
        Me.GroupBox1.Location = New System.Drawing.Point(15, 61)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(243, 162)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Phép Toán Với 2 Số Nguyên"
        '
        'Button_thuong1
        '
        Me.Button_thuong1.ForeColor = System.Drawing.Color.Black
        Me.Button_thuong1.Location = New System.Drawing.Point(165, 121)
        Me.Button_thuong1.Name = "Button_thuong1"
        Me.Button_thuong1.Size = New System.Drawing.Size(71, 25)
        Me.Button_thuong1.TabIndex = 9
        Me.Button_thuong1.Text = "Thương"
        Me.Button_thuong1.UseVisualStyleBackColor = True
        '
        'Button_tich1
        '
        Me.Button_tich1.ForeColor = System.Drawing.Color.Black
        Me.Button_tich1.Location = New System.Drawing.Point(165, 92)
        Me.Button_tich1.Name = "Button_tich1"
        Me.Button_tich1.Size = New System.Drawing.Size(70, 23)
        Me.Button_tich1.TabIndex = 8
        Me.Button_tich1.Text = "Tích"
        Me.Button_tich1.UseVisualStyleBackColor = True
        '
        'Button_hieu1
        '
        Me.Button_hieu1.ForeColor = System.Drawing.Color.Black
        Me.Button_hieu1.Location = New System.Drawing.Point(165, 61)
        Me.Button_hieu1.Name = "Button_hieu1"
        Me.Button_hieu1.Size = New System.Drawing.Size(70, 25)
        Me.Button_hieu1.TabIndex = 7
        Me.Button_hieu1.Text = "Hiệu"
        Me.Button_hieu1.UseVisualStyleBackColor = True
        '
        'Button_tong1
        '
        Me.Button_tong1.ForeColor = System.Drawing.Color.Black
        Me.Button_tong1.Location = New System.Drawing.Point(165, 25)
        Me.Button_tong1.Name = "Button_tong1"
        Me.Button_tong1.Size = New System.Drawing.Size(71, 30)
        Me.Button_tong1.TabIndex = 6
        Me.Button_tong1.Text = "Tổng"
        Me.Button_tong1.UseVisualStyleBackColor = True
        '
        'TextBox_kq1
        '
        Me.TextBox_kq1.Location = New System.Drawing.Point(79, 113)
        Me.TextBox_kq1.Name = "TextBox_kq1"
        Me.TextBox_kq1.Size = New System.Drawing.Size(66, 26)
        Me.TextBox_kq1.TabIndex = 5
        '
        'TextBox_nhapb1
        '
        Me.TextBox_nhapb1.Location = New System.Drawing.Point(80, 73)
        Me.TextBox_nhapb1.Name = "TextBox_nhapb1"
        Me.TextBox_nhapb1.Size = New System.Drawing.Size(67, 26)
        Me.TextBox_nhapb1.TabIndex = 4
        '
        'TextBox_nhapa1
        '
        Me.TextBox_nhapa1.Location = New System.Drawing.Point(79, 29)
        Me.TextBox_nhapa1.Name = "TextBox_nhapa1"
        Me.TextBox_nhapa1.Size = New System.Drawing.Size(68, 26)
        Me.TextBox_nhapa1.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(7, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 19)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Kết Quả"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(7, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 19)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Nhập b"
        '
        'Label_Nhapa1
        '
        Me.Label_Nhapa1.AutoSize = True
        Me.Label_Nhapa1.ForeColor = System.Drawing.Color.Black
        Me.Label_Nhapa1.Location = New System.Drawing.Point(7, 31)
        Me.Label_Nhapa1.Name = "Label_Nhapa1"
        Me.Label_Nhapa1.Size = New System.Drawing.Size(57, 19)
        Me.Label_Nhapa1.TabIndex = 0
        Me.Label_Nhapa1.Text = "Nhập a"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button_kq2)
        Me.GroupBox2.Controls.Add(Me.TextBox_kq2)
        Me.GroupBox2.Controls.Add(Me.TextBox_nhapb2)
        Me.GroupBox2.Controls.Add(Me.TextBox_nhapa2)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkViolet
        Me.GroupBox2.Location = New System.Drawing.Point(266, 61)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(233, 162)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Giải Phương Trình Bậc Nhất"
        '
        'Button_kq2
        '
        Me.Button_kq2.ForeColor = System.Drawing.Color.Black
        Me.Button_kq2.Location = New System.Drawing.Point(144, 49)
        Me.Button_kq2.Name = "Button_kq2"
        Me.Button_kq2.Size = New System.Drawing.Size(82, 85)
        Me.Button_kq2.TabIndex = 7
        Me.Button_kq2.Text = "Giải"
        Me.Button_kq2.UseVisualStyleBackColor = True
        '
        'TextBox_kq2
        '
        Me.TextBox_kq2.Location = New System.Drawing.Point(60, 114)
        Me.TextBox_kq2.Name = "TextBox_kq2"
        Me.TextBox_kq2.Size = New System.Drawing.Size(68, 26)
        Me.TextBox_kq2.TabIndex = 6
        '
        'TextBox_nhapb2
        '
        Me.TextBox_nhapb2.Location = New System.Drawing.Point(60, 81)
        Me.TextBox_nhapb2.Name = "TextBox_nhapb2"
        Me.TextBox_nhapb2.Size = New System.Drawing.Size(68, 26)
        Me.TextBox_nhapb2.TabIndex = 5
        '
        'TextBox_nhapa2
        '
        Me.TextBox_nhapa2.Location = New System.Drawing.Point(60, 49)
        Me.TextBox_nhapa2.Name = "TextBox_nhapa2"
        Me.TextBox_nhapa2.Size = New System.Drawing.Size(68, 26)
        Me.TextBox_nhapa2.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(60, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 19)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "a.X + b = 0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(7, 117)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 19)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "X ="
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 19)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Nhập b"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(3, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 19)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Nhập a"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox_kq3)
        Me.GroupBox3.Controls.Add(Me.Button_kq3)
        Me.GroupBox3.Controls.Add(Me.TextBox_nhapn3)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkViolet
        Me.GroupBox3.Location = New System.Drawing.Point(507, 61)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(219, 162)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tính Tổng Của Dãy Số"
        '
        'TextBox_kq3
        '
        Me.TextBox_kq3.Location = New System.Drawing.Point(102, 109)
        Me.TextBox_kq3.Name = "TextBox_kq3"
        Me.TextBox_kq3.Size = New System.Drawing.Size(86, 26)
        Me.TextBox_kq3.TabIndex = 8
        '
        'Button_kq3
        '
        Me.Button_kq3.ForeColor = System.Drawing.Color.Black
        Me.Button_kq3.Location = New System.Drawing.Point(19, 109)
        Me.Button_kq3.Name = "Button_kq3"
        Me.Button_kq3.Size = New System.Drawing.Size(68, 30)
        Me.Button_kq3.TabIndex = 7
        Me.Button_kq3.Text = "KQ"
        Me.Button_kq3.UseVisualStyleBackColor = True
        '
        'TextBox_nhapn3
        '
        Me.TextBox_nhapn3.Location = New System.Drawing.Point(102, 65)
        Me.TextBox_nhapn3.Name = "TextBox_nhapn3"
        Me.TextBox_nhapn3.Size = New System.Drawing.Size(86, 26)
        Me.TextBox_nhapn3.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(15, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 19)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Nhập N"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(59, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(115, 19)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "S= 1+2+3+...+N"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button_kq5)
        Me.GroupBox5.Controls.Add(Me.TextBox_kq5)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.TextBox_nhapc5)
        Me.GroupBox5.Controls.Add(Me.TextBox_nhapb5)
        Me.GroupBox5.Controls.Add(Me.TextBox_nhapa5)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.ForeColor = System.Drawing.Color.DarkViolet
        Me.GroupBox5.Location = New System.Drawing.Point(266, 231)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(233, 170)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Giải Phương Trình Bậc 2"
        '
        'Button_kq5
        '
        Me.Button_kq5.ForeColor = System.Drawing.Color.Black
        Me.Button_kq5.Location = New System.Drawing.Point(144, 44)
        Me.Button_kq5.Name = "Button_kq5"
        Me.Button_kq5.Size = New System.Drawing.Size(89, 79)
        Me.Button_kq5.TabIndex = 16
        Me.Button_kq5.Text = "Giải"
        Me.Button_kq5.UseVisualStyleBackColor = True
        '
        'TextBox_kq5
        '
        Me.TextBox_kq5.Location = New System.Drawing.Point(64, 137)
        Me.TextBox_kq5.Name = "TextBox_kq5"
        Me.TextBox_kq5.Size = New System.Drawing.Size(169, 26)
        Me.TextBox_kq5.TabIndex = 15
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(7, 140)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 19)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "KQ"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(-1, 111)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 19)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Nhập c"
        '
        'TextBox_nhapc5
        '
        Me.TextBox_nhapc5.Location = New System.Drawing.Point(64, 108)
        Me.TextBox_nhapc5.Name = "TextBox_nhapc5"
        Me.TextBox_nhapc5.Size = New System.Drawing.Size(68, 26)
        Me.TextBox_nhapc5.TabIndex = 12
        '
        'TextBox_nhapb5
        '
        Me.TextBox_nhapb5.Location = New System.Drawing.Point(64, 76)
        Me.TextBox_nhapb5.Name = "TextBox_nhapb5"
        Me.TextBox_nhapb5.Size = New System.Drawing.Size(68, 26)
        Me.TextBox_nhapb5.TabIndex = 9
        '
        'TextBox_nhapa5
        '
        Me.TextBox_nhapa5.Location = New System.Drawing.Point(64, 44)
        Me.TextBox_nhapa5.Name = "TextBox_nhapa5"
        Me.TextBox_nhapa5.Size = New System.Drawing.Size(68, 26)
        Me.TextBox_nhapa5.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(1, 76)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(57, 19)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Nhập b"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(3, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 19)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Nhập a"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label14.Location = New System.Drawing.Point(38, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(134, 19)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "a.X^2+ b.X + c = 0"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox_dientich)
        Me.GroupBox6.Controls.Add(Me.TextBox_chuvi)
        Me.GroupBox6.Controls.Add(Me.Button_dientich)
        Me.GroupBox6.Controls.Add(Me.Button_chuvi)
        Me.GroupBox6.Controls.Add(Me.TextBox_nhapr6)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.ForeColor = System.Drawing.Color.DarkViolet
        Me.GroupBox6.Location = New System.Drawing.Point(511, 238)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(215, 156)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Tính Chu Vi - Diện Tích"
        '
        'TextBox_dientich
        '
        Me.TextBox_dientich.Location = New System.Drawing.Point(111, 109)
        Me.TextBox_dientich.Name = "TextBox_dientich"
        Me.TextBox_dientich.Size = New System.Drawing.Size(104, 26)
        Me.TextBox_dientich.TabIndex = 9
        '
        'TextBox_chuvi
        '
        Me.TextBox_chuvi.Location = New System.Drawing.Point(111, 75)
        Me.TextBox_chuvi.Name = "TextBox_chuvi"
        Me.TextBox_chuvi.Size = New System.Drawing.Size(102, 26)
        Me.TextBox_chuvi.TabIndex = 8
        '
        'Button_dientich
        '
        Me.Button_dientich.ForeColor = System.Drawing.Color.Black
        Me.Button_dientich.Location = New System.Drawing.Point(19, 114)
        Me.Button_dientich.Name = "Button_dientich"
        Me.Button_dientich.Size = New System.Drawing.Size(86, 26)
        Me.Button_dientich.TabIndex = 7
        Me.Button_dientich.Text = "Diện Tích"
        Me.Button_dientich.UseVisualStyleBackColor = True
        '
        'Button_chuvi
        '
        Me.Button_chuvi.ForeColor = System.Drawing.Color.Black
        Me.Button_chuvi.Location = New System.Drawing.Point(19, 75)
        Me.Button_chuvi.Name = "Button_chuvi"
        Me.Button_chuvi.Size = New System.Drawing.Size(86, 26)
        Me.Button_chuvi.TabIndex = 6
        Me.Button_chuvi.Text = "Chu Vi"
        Me.Button_chuvi.UseVisualStyleBackColor = True
        '
        'TextBox_nhapr6
        '
        Me.TextBox_nhapr6.Location = New System.Drawing.Point(145, 37)
        Me.TextBox_nhapr6.Name = "TextBox_nhapr6"
        Me.TextBox_nhapr6.Size = New System.Drawing.Size(68, 26)
        Me.TextBox_nhapr6.TabIndex = 5
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(11, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 19)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Nhập Bán Kính R"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button_thuong4)
        Me.GroupBox4.Controls.Add(Me.Button_tich4)
        Me.GroupBox4.Controls.Add(Me.Button_hieu4)
        Me.GroupBox4.Controls.Add(Me.Button_tong4)
        Me.GroupBox4.Controls.Add(Me.TextBox_kq4)
        Me.GroupBox4.Controls.Add(Me.TextBox_nhapb4)
        Me.GroupBox4.Controls.Add(Me.TextBox_nhapa4)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.ForeColor = System.Drawing.Color.DarkViolet
        Me.GroupBox4.Location = New System.Drawing.Point(15, 231)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(243, 170)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Phép Toán Với 2 Số Thực"
        '
        'Button_thuong4
        '
        Me.Button_thuong4.ForeColor = System.Drawing.Color.Black
        Me.Button_thuong4.Location = New System.Drawing.Point(165, 121)
        Me.Button_thuong4.Name = "Button_thuong4"
        Me.Button_thuong4.Size = New System.Drawing.Size(71, 25)
        Me.Button_thuong4.TabIndex = 9
        Me.Button_thuong4.Text = "Thương"
        Me.Button_thuong4.UseVisualStyleBackColor = True
        '
        'Button_tich4
        '
        Me.Button_tich4.ForeColor = System.Drawing.Color.Black
        Me.Button_tich4.Location = New System.Drawing.Point(165, 92)
        Me.Button_tich4.Name = "Button_tich4"
        Me.Button_tich4.Size = New System.Drawing.Size(70, 23)
        Me.Button_tich4.TabIndex = 8
        Me.Button_tich4.Text = "Tích"
        Me.Button_tich4.UseVisualStyleBackColor = True
        '
        'Button_hieu4
        '
        Me.Button_hieu4.ForeColor = System.Drawing.Color.Black
        Me.Button_hieu4.Location = New System.Drawing.Point(165, 61)
        Me.Button_hieu4.Name = "Button_hieu4"
        Me.Button_hieu4.Size = New System.Drawing.Size(70, 25)
        Me.Button_hieu4.TabIndex = 7
        Me.Button_hieu4.Text = "Hiệu"
        Me.Button_hieu4.UseVisualStyleBackColor = True
        '
        'Button_tong4
        '
        Me.Button_tong4.ForeColor = System.Drawing.Color.Black
        Me.Button_tong4.Location = New System.Drawing.Point(165, 25)
        Me.Button_tong4.Name = "Button_tong4"
        Me.Button_tong4.Size = New System.Drawing.Size(71, 30)
        Me.Button_tong4.TabIndex = 6
        Me.Button_tong4.Text = "Tổng"
        Me.Button_tong4.UseVisualStyleBackColor = True
        '
        'TextBox_kq4
        '
        Me.TextBox_kq4.Location = New System.Drawing.Point(79, 113)
        Me.TextBox_kq4.Name = "TextBox_kq4"
        Me.TextBox_kq4.Size = New System.Drawing.Size(66, 26)
        Me.TextBox_kq4.TabIndex = 5
        '
        'TextBox_nhapb4
        '
        Me.TextBox_nhapb4.Location = New System.Drawing.Point(80, 73)
        Me.TextBox_nhapb4.Name = "TextBox_nhapb4"
        Me.TextBox_nhapb4.Size = New System.Drawing.Size(67, 26)
        Me.TextBox_nhapb4.TabIndex = 4
        '
        'TextBox_nhapa4
        '
        Me.TextBox_nhapa4.Location = New System.Drawing.Point(79, 29)
        Me.TextBox_nhapa4.Name = "TextBox_nhapa4"
        Me.TextBox_nhapa4.Size = New System.Drawing.Size(68, 26)
        Me.TextBox_nhapa4.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(7, 116)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 19)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Kết Quả"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(7, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 19)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Nhập b"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(7, 31)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 19)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Nhập a"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(554, 399)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 19)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "QuadaVex-12345678"
        '
        'Form_CTTH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 427)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Form_CTTH"
        Me.Text = "Chương Trình Tổng Hợp"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TextBox_kq1 As TextBox
    Friend WithEvents TextBox_nhapb1 As TextBox
    Friend WithEvents TextBox_nhapa1 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label_Nhapa1 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Button_thuong1 As Button
    Friend WithEvents Button_tich1 As Button
    Friend WithEvents Button_hieu1 As Button
    Friend WithEvents Button_tong1 As Button
    Friend WithEvents Button_kq2 As Button
    Friend WithEvents TextBox_kq2 As TextBox
    Friend WithEvents TextBox_nhapb2 As TextBox
    Friend WithEvents TextBox_nhapa2 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBox_kq3 As TextBox
    Friend WithEvents Button_kq3 As Button
    Friend WithEvents TextBox_nhapn3 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBox_nhapb5 As TextBox
    Friend WithEvents TextBox_nhapa5 As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Button_thuong4 As Button
    Friend WithEvents Button_tich4 As Button
    Friend WithEvents Button_hieu4 As Button
    Friend WithEvents Button_tong4 As Button
    Friend WithEvents TextBox_kq4 As TextBox
    Friend WithEvents TextBox_nhapb4 As TextBox
    Friend WithEvents TextBox_nhapa4 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents TextBox_nhapc5 As TextBox
    Friend WithEvents Button_kq5 As Button
    Friend WithEvents TextBox_kq5 As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents TextBox_dientich As TextBox
    Friend WithEvents TextBox_chuvi As TextBox
    Friend WithEvents Button_dientich As Button
    Friend WithEvents Button_chuvi As Button
    Friend WithEvents TextBox_nhapr6 As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label2 As Label
End Class
