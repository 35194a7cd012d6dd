<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtLevhah = New System.Windows.Forms.TextBox()
        Me.TxtLevhaEn = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtLevhaBoy = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtLevhaAgirlik = New System.Windows.Forms.TextBox()
        Me.BtnLevhaHesapla = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtOzagirlik = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BtnIciBosHesapla = New System.Windows.Forms.Button()
        Me.TxtIciBosAgirlik = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtIcibosBoy = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtIcibosDicCap = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtIcibosDdisCap = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.BtnIciDoluH = New System.Windows.Forms.Button()
        Me.TxtIciDoluAgirlik = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtIciDoluBoy = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtIciDoluCap = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.BtnKutuAgirlikH = New System.Windows.Forms.Button()
        Me.TxtKutuAgirlik = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtKutuet = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtKutuH = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtKutuEn = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtKutuBoy = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ChxBxUst = New System.Windows.Forms.CheckBox()
        Me.TxtIciBosKesAlan = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TxtIciDoluAlan = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TxtIciBosAdet = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TxtIciDoluAdet = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TxtLevhaAdet = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Levhalar için"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Kalınlık (mm)"
        '
        'TxtLevhah
        '
        Me.TxtLevhah.Location = New System.Drawing.Point(12, 54)
        Me.TxtLevhah.Name = "TxtLevhah"
        Me.TxtLevhah.Size = New System.Drawing.Size(54, 20)
        Me.TxtLevhah.TabIndex = 2
        Me.TxtLevhah.Text = "2"
        '
        'TxtLevhaEn
        '
        Me.TxtLevhaEn.Location = New System.Drawing.Point(80, 54)
        Me.TxtLevhaEn.Name = "TxtLevhaEn"
        Me.TxtLevhaEn.Size = New System.Drawing.Size(40, 20)
        Me.TxtLevhaEn.TabIndex = 4
        Me.TxtLevhaEn.Text = "100"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(77, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "En (cm)"
        '
        'TxtLevhaBoy
        '
        Me.TxtLevhaBoy.Location = New System.Drawing.Point(129, 54)
        Me.TxtLevhaBoy.Name = "TxtLevhaBoy"
        Me.TxtLevhaBoy.Size = New System.Drawing.Size(40, 20)
        Me.TxtLevhaBoy.TabIndex = 6
        Me.TxtLevhaBoy.Text = "100"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(126, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Boy (cm)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(210, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Ağırlık (kg)"
        '
        'TxtLevhaAgirlik
        '
        Me.TxtLevhaAgirlik.Location = New System.Drawing.Point(213, 55)
        Me.TxtLevhaAgirlik.Name = "TxtLevhaAgirlik"
        Me.TxtLevhaAgirlik.Size = New System.Drawing.Size(54, 20)
        Me.TxtLevhaAgirlik.TabIndex = 8
        Me.TxtLevhaAgirlik.Text = "Hesaplat"
        '
        'BtnLevhaHesapla
        '
        Me.BtnLevhaHesapla.Location = New System.Drawing.Point(281, 40)
        Me.BtnLevhaHesapla.Name = "BtnLevhaHesapla"
        Me.BtnLevhaHesapla.Size = New System.Drawing.Size(36, 35)
        Me.BtnLevhaHesapla.TabIndex = 9
        Me.BtnLevhaHesapla.Text = "H"
        Me.BtnLevhaHesapla.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TxtOzagirlik)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 338)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(167, 57)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Malzeme bilgileri"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(106, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "kg/m3"
        '
        'TxtOzagirlik
        '
        Me.TxtOzagirlik.Location = New System.Drawing.Point(62, 22)
        Me.TxtOzagirlik.Name = "TxtOzagirlik"
        Me.TxtOzagirlik.Size = New System.Drawing.Size(38, 20)
        Me.TxtOzagirlik.TabIndex = 3
        Me.TxtOzagirlik.Text = "7848"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Özağırlık"
        '
        'BtnIciBosHesapla
        '
        Me.BtnIciBosHesapla.Location = New System.Drawing.Point(395, 119)
        Me.BtnIciBosHesapla.Name = "BtnIciBosHesapla"
        Me.BtnIciBosHesapla.Size = New System.Drawing.Size(36, 35)
        Me.BtnIciBosHesapla.TabIndex = 20
        Me.BtnIciBosHesapla.Text = "H"
        Me.BtnIciBosHesapla.UseVisualStyleBackColor = True
        '
        'TxtIciBosAgirlik
        '
        Me.TxtIciBosAgirlik.Location = New System.Drawing.Point(241, 134)
        Me.TxtIciBosAgirlik.Name = "TxtIciBosAgirlik"
        Me.TxtIciBosAgirlik.Size = New System.Drawing.Size(54, 20)
        Me.TxtIciBosAgirlik.TabIndex = 19
        Me.TxtIciBosAgirlik.Text = "Hesaplat"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(238, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Ağırlık (kg)"
        '
        'TxtIcibosBoy
        '
        Me.TxtIcibosBoy.Location = New System.Drawing.Point(149, 134)
        Me.TxtIcibosBoy.Name = "TxtIcibosBoy"
        Me.TxtIcibosBoy.Size = New System.Drawing.Size(40, 20)
        Me.TxtIcibosBoy.TabIndex = 17
        Me.TxtIcibosBoy.Text = "100"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(146, 118)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Boy (cm)"
        '
        'TxtIcibosDicCap
        '
        Me.TxtIcibosDicCap.Location = New System.Drawing.Point(83, 133)
        Me.TxtIcibosDicCap.Name = "TxtIcibosDicCap"
        Me.TxtIcibosDicCap.Size = New System.Drawing.Size(60, 20)
        Me.TxtIcibosDicCap.TabIndex = 15
        Me.TxtIcibosDicCap.Text = "8"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(80, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "İç Çap (mm)"
        '
        'TxtIcibosDdisCap
        '
        Me.TxtIcibosDdisCap.Location = New System.Drawing.Point(15, 133)
        Me.TxtIcibosDdisCap.Name = "TxtIcibosDdisCap"
        Me.TxtIcibosDdisCap.Size = New System.Drawing.Size(59, 20)
        Me.TxtIcibosDdisCap.TabIndex = 13
        Me.TxtIcibosDdisCap.Text = "14"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 117)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Dış çap (mm)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 87)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(161, 25)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "İçi boş daire kesit"
        '
        'BtnIciDoluH
        '
        Me.BtnIciDoluH.Location = New System.Drawing.Point(342, 198)
        Me.BtnIciDoluH.Name = "BtnIciDoluH"
        Me.BtnIciDoluH.Size = New System.Drawing.Size(36, 35)
        Me.BtnIciDoluH.TabIndex = 30
        Me.BtnIciDoluH.Text = "H"
        Me.BtnIciDoluH.UseVisualStyleBackColor = True
        '
        'TxtIciDoluAgirlik
        '
        Me.TxtIciDoluAgirlik.Location = New System.Drawing.Point(178, 215)
        Me.TxtIciDoluAgirlik.Name = "TxtIciDoluAgirlik"
        Me.TxtIciDoluAgirlik.Size = New System.Drawing.Size(54, 20)
        Me.TxtIciDoluAgirlik.TabIndex = 29
        Me.TxtIciDoluAgirlik.Text = "Hesaplat"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(175, 199)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Ağırlık (kg)"
        '
        'TxtIciDoluBoy
        '
        Me.TxtIciDoluBoy.Location = New System.Drawing.Point(89, 215)
        Me.TxtIciDoluBoy.Name = "TxtIciDoluBoy"
        Me.TxtIciDoluBoy.Size = New System.Drawing.Size(40, 20)
        Me.TxtIciDoluBoy.TabIndex = 27
        Me.TxtIciDoluBoy.Text = "100"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(86, 199)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Boy (cm)"
        '
        'TxtIciDoluCap
        '
        Me.TxtIciDoluCap.Location = New System.Drawing.Point(16, 214)
        Me.TxtIciDoluCap.Name = "TxtIciDoluCap"
        Me.TxtIciDoluCap.Size = New System.Drawing.Size(59, 20)
        Me.TxtIciDoluCap.TabIndex = 23
        Me.TxtIciDoluCap.Text = "14"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(13, 198)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 13)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "Dış çap (mm)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(13, 168)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(166, 25)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "İçi dolu daire kesit"
        '
        'BtnKutuAgirlikH
        '
        Me.BtnKutuAgirlikH.Location = New System.Drawing.Point(369, 279)
        Me.BtnKutuAgirlikH.Name = "BtnKutuAgirlikH"
        Me.BtnKutuAgirlikH.Size = New System.Drawing.Size(36, 35)
        Me.BtnKutuAgirlikH.TabIndex = 40
        Me.BtnKutuAgirlikH.Text = "H"
        Me.BtnKutuAgirlikH.UseVisualStyleBackColor = True
        '
        'TxtKutuAgirlik
        '
        Me.TxtKutuAgirlik.Location = New System.Drawing.Point(307, 295)
        Me.TxtKutuAgirlik.Name = "TxtKutuAgirlik"
        Me.TxtKutuAgirlik.Size = New System.Drawing.Size(54, 20)
        Me.TxtKutuAgirlik.TabIndex = 39
        Me.TxtKutuAgirlik.Text = "Hesaplat"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(304, 279)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 13)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "Ağırlık (kg)"
        '
        'TxtKutuet
        '
        Me.TxtKutuet.Location = New System.Drawing.Point(188, 295)
        Me.TxtKutuet.Name = "TxtKutuet"
        Me.TxtKutuet.Size = New System.Drawing.Size(40, 20)
        Me.TxtKutuet.TabIndex = 37
        Me.TxtKutuet.Text = "2"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(169, 279)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 13)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Et kalınlığı (mm)"
        '
        'TxtKutuH
        '
        Me.TxtKutuH.Location = New System.Drawing.Point(89, 294)
        Me.TxtKutuH.Name = "TxtKutuH"
        Me.TxtKutuH.Size = New System.Drawing.Size(60, 20)
        Me.TxtKutuH.TabIndex = 35
        Me.TxtKutuH.Text = "30"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(82, 279)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(81, 13)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "Yükseklik  (mm)"
        '
        'TxtKutuEn
        '
        Me.TxtKutuEn.Location = New System.Drawing.Point(17, 295)
        Me.TxtKutuEn.Name = "TxtKutuEn"
        Me.TxtKutuEn.Size = New System.Drawing.Size(59, 20)
        Me.TxtKutuEn.TabIndex = 33
        Me.TxtKutuEn.Text = "50"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(14, 279)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 13)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "En (mm)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(14, 249)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(122, 25)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "Kutu Profiller"
        '
        'TxtKutuBoy
        '
        Me.TxtKutuBoy.Location = New System.Drawing.Point(253, 294)
        Me.TxtKutuBoy.Name = "TxtKutuBoy"
        Me.TxtKutuBoy.Size = New System.Drawing.Size(40, 20)
        Me.TxtKutuBoy.TabIndex = 42
        Me.TxtKutuBoy.Text = "100"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(250, 278)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "Boy (cm)"
        '
        'ChxBxUst
        '
        Me.ChxBxUst.AutoSize = True
        Me.ChxBxUst.Location = New System.Drawing.Point(349, 369)
        Me.ChxBxUst.Name = "ChxBxUst"
        Me.ChxBxUst.Size = New System.Drawing.Size(82, 17)
        Me.ChxBxUst.TabIndex = 43
        Me.ChxBxUst.Text = "Daima üstte"
        Me.ChxBxUst.UseVisualStyleBackColor = True
        '
        'TxtIciBosKesAlan
        '
        Me.TxtIciBosKesAlan.Location = New System.Drawing.Point(303, 134)
        Me.TxtIciBosKesAlan.Name = "TxtIciBosKesAlan"
        Me.TxtIciBosKesAlan.Size = New System.Drawing.Size(79, 20)
        Me.TxtIciBosKesAlan.TabIndex = 45
        Me.TxtIciBosKesAlan.Text = "Hesaplat"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(300, 118)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(82, 13)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Kesit Alanı (cm²)"
        '
        'TxtIciDoluAlan
        '
        Me.TxtIciDoluAlan.Location = New System.Drawing.Point(238, 215)
        Me.TxtIciDoluAlan.Name = "TxtIciDoluAlan"
        Me.TxtIciDoluAlan.Size = New System.Drawing.Size(79, 20)
        Me.TxtIciDoluAlan.TabIndex = 47
        Me.TxtIciDoluAlan.Text = "Hesaplat"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(235, 199)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(82, 13)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "Kesit Alanı (cm²)"
        '
        'TxtIciBosAdet
        '
        Me.TxtIciBosAdet.Location = New System.Drawing.Point(203, 133)
        Me.TxtIciBosAdet.Name = "TxtIciBosAdet"
        Me.TxtIciBosAdet.Size = New System.Drawing.Size(26, 20)
        Me.TxtIciBosAdet.TabIndex = 49
        Me.TxtIciBosAdet.Text = "1"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(200, 117)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 13)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "Adet"
        '
        'TxtIciDoluAdet
        '
        Me.TxtIciDoluAdet.Location = New System.Drawing.Point(141, 215)
        Me.TxtIciDoluAdet.Name = "TxtIciDoluAdet"
        Me.TxtIciDoluAdet.Size = New System.Drawing.Size(26, 20)
        Me.TxtIciDoluAdet.TabIndex = 51
        Me.TxtIciDoluAdet.Text = "1"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(138, 199)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 13)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "Adet"
        '
        'TxtLevhaAdet
        '
        Me.TxtLevhaAdet.Location = New System.Drawing.Point(178, 54)
        Me.TxtLevhaAdet.Name = "TxtLevhaAdet"
        Me.TxtLevhaAdet.Size = New System.Drawing.Size(26, 20)
        Me.TxtLevhaAdet.TabIndex = 53
        Me.TxtLevhaAdet.Text = "1"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(175, 38)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 13)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "Adet"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(466, 398)
        Me.Controls.Add(Me.TxtLevhaAdet)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TxtIciDoluAdet)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TxtIciBosAdet)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TxtIciDoluAlan)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TxtIciBosKesAlan)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.ChxBxUst)
        Me.Controls.Add(Me.TxtKutuBoy)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.BtnKutuAgirlikH)
        Me.Controls.Add(Me.TxtKutuAgirlik)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TxtKutuet)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TxtKutuH)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TxtKutuEn)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.BtnIciDoluH)
        Me.Controls.Add(Me.TxtIciDoluAgirlik)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtIciDoluBoy)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtIciDoluCap)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.BtnIciBosHesapla)
        Me.Controls.Add(Me.TxtIciBosAgirlik)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtIcibosBoy)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtIcibosDicCap)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtIcibosDdisCap)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BtnLevhaHesapla)
        Me.Controls.Add(Me.TxtLevhaAgirlik)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtLevhaBoy)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtLevhaEn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtLevhah)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "PROFİL AĞIRLIKLARI"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtLevhah As System.Windows.Forms.TextBox
    Friend WithEvents TxtLevhaEn As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtLevhaBoy As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtLevhaAgirlik As System.Windows.Forms.TextBox
    Friend WithEvents BtnLevhaHesapla As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtOzagirlik As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BtnIciBosHesapla As System.Windows.Forms.Button
    Friend WithEvents TxtIciBosAgirlik As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtIcibosBoy As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtIcibosDicCap As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtIcibosDdisCap As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents BtnIciDoluH As System.Windows.Forms.Button
    Friend WithEvents TxtIciDoluAgirlik As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtIciDoluBoy As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtIciDoluCap As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents BtnKutuAgirlikH As System.Windows.Forms.Button
    Friend WithEvents TxtKutuAgirlik As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtKutuet As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TxtKutuH As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtKutuEn As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TxtKutuBoy As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ChxBxUst As System.Windows.Forms.CheckBox
    Friend WithEvents TxtIciBosKesAlan As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TxtIciDoluAlan As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TxtIciBosAdet As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TxtIciDoluAdet As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TxtLevhaAdet As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label

End Class
