<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents StatistikyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents vydelekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KonecToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OProgramuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OProgramuToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZkontrolovatVerziToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JazykToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČeskyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnglickyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutorovyStránkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel26 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel25 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistraceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdBuxorgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdCashorgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdverCashnetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuxtoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuxGalorecomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Clix4CoinscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClixHitscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CliXnCASHcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClixSencecomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DaddyBuxcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonkeyMailscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglandBuxorgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtremeAdsnetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkGrandcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaidvgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayClicksnetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ČeskyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatistikyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.vydelekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KonecToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JazykToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ČeskyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnglickyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OProgramuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OProgramuToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZkontrolovatVerziToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutorovyStránkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdBuxorgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdCashorgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdverCashnetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuxGalorecomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuxtoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Clix4CoinscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClixHitscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CliXnCASHcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClixSencecomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DaddyBuxcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DonkeyMailscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglandBuxorgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtremeAdsnetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkGrandcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaidvgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PayClicksnetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PTIndexcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RealBuxcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TitanClickscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistraceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LabelPA = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel25 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel26 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.JazykToolStripMenuItem, Me.OProgramuToolStripMenuItem, Me.ToolStripMenuItem1, Me.RegistraceToolStripMenuItem})
        '
        'Menu, Jazyk, O programu
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AToolStripMenuItem, Me.StatistikyToolStripMenuItem, Me.vydelekToolStripMenuItem, Me.KonecToolStripMenuItem})
        Me.MenuToolStripMenuItem.Text = "Menu"
        Me.AToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ČeskyToolStripMenuItem1, Me.EnglishToolStripMenuItem})
        Me.AToolStripMenuItem.Text = "Jak to funguje"
        Me.ČeskyToolStripMenuItem1.Text = "Česky"
        Me.EnglishToolStripMenuItem.Text = "English"
        Me.StatistikyToolStripMenuItem.Text = "Statistiky"
        Me.vydelekToolStripMenuItem.Text = "Začněte vydělávat"
        Me.KonecToolStripMenuItem.Text = "Konec"
        Me.JazykToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ČeskyToolStripMenuItem, Me.AnglickyToolStripMenuItem})
        Me.JazykToolStripMenuItem.Text = "Jazyk"
        Me.ČeskyToolStripMenuItem.Text = "Česky"
        Me.AnglickyToolStripMenuItem.Text = "Anglicky"
        Me.OProgramuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OProgramuToolStripMenuItem1, Me.ZkontrolovatVerziToolStripMenuItem, Me.AutorovyStránkyToolStripMenuItem})
        Me.OProgramuToolStripMenuItem.Text = "O programu"
        Me.OProgramuToolStripMenuItem1.Text = "O programu"
        Me.ZkontrolovatVerziToolStripMenuItem.Text = "Zkontrolovat verzi"
        Me.AutorovyStránkyToolStripMenuItem.Text = "Autorovy stránky"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdBuxorgToolStripMenuItem, Me.AdCashorgToolStripMenuItem, Me.AdverCashnetToolStripMenuItem, Me.BuxGalorecomToolStripMenuItem, Me.BuxtoToolStripMenuItem, Me.Clix4CoinscomToolStripMenuItem, Me.ClixHitscomToolStripMenuItem, Me.CliXnCASHcomToolStripMenuItem, Me.ClixSencecomToolStripMenuItem, Me.DaddyBuxcomToolStripMenuItem, Me.DonkeyMailscomToolStripMenuItem, Me.EnglandBuxorgToolStripMenuItem, Me.ExtremeAdsnetToolStripMenuItem, Me.LinkGrandcomToolStripMenuItem, Me.PaidvgToolStripMenuItem, Me.PayClicksnetToolStripMenuItem, Me.PTIndexcomToolStripMenuItem, Me.RealBuxcomToolStripMenuItem, Me.TitanClickscomToolStripMenuItem})
        Me.ToolStripMenuItem1.Text = "Registrace"
        Me.AdBuxorgToolStripMenuItem.Text = "AdBux.org"
        Me.AdCashorgToolStripMenuItem.Text = "AdCash.org"
        Me.AdverCashnetToolStripMenuItem.Text = "AdverCash.net"
        Me.BuxGalorecomToolStripMenuItem.Text = "BuxGalore.com"
        Me.BuxtoToolStripMenuItem.Text = "Bux.to"
        Me.Clix4CoinscomToolStripMenuItem.Text = "Clix4Coins.com"
        Me.ClixHitscomToolStripMenuItem.Text = "Clix-Hits.com"
        Me.CliXnCASHcomToolStripMenuItem.Text = "CliXnCASH.com"
        Me.ClixSencecomToolStripMenuItem.Text = "ClixSense.com"
        Me.DaddyBuxcomToolStripMenuItem.Text = "DaddyBux.com"
        Me.DonkeyMailscomToolStripMenuItem.Text = "DonkeyMails.com"
        Me.EnglandBuxorgToolStripMenuItem.Text = "EnglandBux.org"
        Me.ExtremeAdsnetToolStripMenuItem.Text = "Extreme-Ads.net"
        Me.LinkGrandcomToolStripMenuItem.Text = "LinkGrand.com"
        Me.PaidvgToolStripMenuItem.Text = "Paid.vg"
        Me.PayClicksnetToolStripMenuItem.Text = "PayClicks.net"
        Me.PTIndexcomToolStripMenuItem.Text = "PTIndex.com"
        Me.RealBuxcomToolStripMenuItem.Text = "RealBux.com"
        Me.TitanClickscomToolStripMenuItem.Text = "TitanClicks.com"
        '
        'RegistraceToolStripMenuItem
        '
        Me.RegistraceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21})
        Me.RegistraceToolStripMenuItem.Text = "Statistiky"
        Me.ToolStripMenuItem2.Text = "AdBux.org"
        Me.ToolStripMenuItem3.Text = "AdCash.org"
        Me.ToolStripMenuItem4.Text = "AdverCash.net"
        Me.ToolStripMenuItem5.Text = "BuxGalore.com"
        Me.ToolStripMenuItem6.Text = "Bux.to"
        Me.ToolStripMenuItem7.Text = "Clix4Coins.com"
        Me.ToolStripMenuItem8.Text = "Clix-Hits.com"
        Me.ToolStripMenuItem9.Text = "CliXnCASH.com"
        Me.ToolStripMenuItem10.Text = "ClixSense.com"
        Me.ToolStripMenuItem11.Text = "DaddyBux.com"
        Me.ToolStripMenuItem12.Text = "DonkeyMails.com"
        Me.ToolStripMenuItem13.Text = "EnglandBux.org"
        Me.ToolStripMenuItem15.Text = "Extreme-Ads.net"
        Me.ToolStripMenuItem16.Text = "LinkGrand.com"
        Me.ToolStripMenuItem17.Text = "Paid.vg"
        Me.ToolStripMenuItem18.Text = "PayClicks.net"
        Me.ToolStripMenuItem19.Text = "PTIndex.com"
        Me.ToolStripMenuItem20.Text = "RealBux.com"
        Me.ToolStripMenuItem21.Text = "TitanClicks.com"
        '
        'TabControl1
        '
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabPage1.Text = "Kalkulačka"
        Me.TabPage2.Text = "Tabulka"
        Me.TabPage3.Text = "Statistiky"
        Me.TabPage4.Text = "Začněte vydělávat"
        '
        'TabPage1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Size = New System.Drawing.Size(400, 205)
        Me.GroupBox1.Text = "Zadejte údaje"
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Text = "Společnost"
        Me.ComboBox1.Location = New System.Drawing.Point(200, 22)
        Me.ComboBox1.Size = New System.Drawing.Size(180, 21)
        Me.ComboBox1.Text = "Vyberte společnost"
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(10, 55)
        Me.CheckBox1.Text = "Premium účet"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 85)
        Me.Label2.Text = "Počet reklam denně"
        Me.TextBox1.Location = New System.Drawing.Point(200, 82)
        Me.TextBox1.Size = New System.Drawing.Size(180, 20)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 115)
        Me.Label3.Text = "Počet aktivních referralů"
        Me.TextBox2.Location = New System.Drawing.Point(200, 112)
        Me.TextBox2.Size = New System.Drawing.Size(180, 20)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 145)
        Me.Label4.Text = "Počet dnů, po které klikáte"
        Me.TextBox3.Location = New System.Drawing.Point(200, 142)
        Me.TextBox3.Size = New System.Drawing.Size(180, 20)
        Me.Button1.Location = New System.Drawing.Point(200, 170)
        Me.Button1.Size = New System.Drawing.Size(180, 25)
        Me.Button1.Text = "Spočítej výdělek"
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(8, 225)
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 250)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label34)
        '
        'TabPage2
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 10)
        Me.Label26.Text = "Společnosti"
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 35)
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(120, 10)
        Me.Label27.Text = "Premium účet"
        Me.LabelPA.AutoSize = True
        Me.LabelPA.Location = New System.Drawing.Point(120, 35)
        Me.LabelPA.Text = "Ne"
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(220, 10)
        Me.Label28.Text = "Reklamy za den"
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(220, 35)
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(330, 10)
        Me.Label29.Text = "Aktivní referralové"
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(330, 35)
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(460, 10)
        Me.Label30.Text = "Doba"
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(460, 35)
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(530, 10)
        Me.Label31.Text = "Výdělek"
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(530, 35)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.LabelPA)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label52)
        '
        'TabPage3
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Url = New System.Uri("http://www.calc-author.example/statistiky.html")
        Me.TabPage3.Controls.Add(Me.WebBrowser1)
        '
        'TabPage4
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Size = New System.Drawing.Size(200, 430)
        Me.GroupBox2.Text = "Registrujte se"
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 20)
        Me.Label47.Text = "Společnosti"
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.LinkLabel1)
        Me.GroupBox2.Controls.Add(Me.LinkLabel16)
        Me.GroupBox2.Controls.Add(Me.LinkLabel15)
        Me.GroupBox2.Controls.Add(Me.LinkLabel25)
        Me.GroupBox2.Controls.Add(Me.LinkLabel10)
        Me.GroupBox2.Controls.Add(Me.LinkLabel9)
        Me.GroupBox2.Controls.Add(Me.LinkLabel8)
        Me.GroupBox2.Controls.Add(Me.LinkLabel7)
        Me.GroupBox2.Controls.Add(Me.LinkLabel6)
        Me.GroupBox2.Controls.Add(Me.LinkLabel5)
        Me.GroupBox2.Controls.Add(Me.LinkLabel4)
        Me.GroupBox2.Controls.Add(Me.LinkLabel3)
        Me.GroupBox2.Controls.Add(Me.LinkLabel20)
        Me.GroupBox2.Controls.Add(Me.LinkLabel19)
        Me.GroupBox2.Controls.Add(Me.LinkLabel26)
        Me.GroupBox2.Controls.Add(Me.LinkLabel14)
        Me.GroupBox2.Controls.Add(Me.LinkLabel13)
        Me.GroupBox2.Controls.Add(Me.LinkLabel12)
        Me.GroupBox2.Controls.Add(Me.LinkLabel23)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(10, 42)
        Me.LinkLabel1.Text = "AdBux.org"
        Me.LinkLabel16.AutoSize = True
        Me.LinkLabel16.Location = New System.Drawing.Point(10, 62)
        Me.LinkLabel16.Text = "AdCash.org"
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.Location = New System.Drawing.Point(10, 82)
        Me.LinkLabel15.Text = "AdverCash.net"
        Me.LinkLabel25.AutoSize = True
        Me.LinkLabel25.Location = New System.Drawing.Point(10, 102)
        Me.LinkLabel25.Text = "BuxGalore.com"
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Location = New System.Drawing.Point(10, 122)
        Me.LinkLabel10.Text = "Bux.to"
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Location = New System.Drawing.Point(10, 142)
        Me.LinkLabel9.Text = "Clix4Coins.com"
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Location = New System.Drawing.Point(10, 162)
        Me.LinkLabel8.Text = "Clix-Hits.com"
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Location = New System.Drawing.Point(10, 182)
        Me.LinkLabel7.Text = "CliXnCASH.com"
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(10, 202)
        Me.LinkLabel6.Text = "ClixSense.com"
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(10, 222)
        Me.LinkLabel5.Text = "DaddyBux.com"
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(10, 242)
        Me.LinkLabel4.Text = "DonkeyMails.com"
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(10, 262)
        Me.LinkLabel3.Text = "EnglandBux.org"
        Me.LinkLabel20.AutoSize = True
        Me.LinkLabel20.Location = New System.Drawing.Point(10, 282)
        Me.LinkLabel20.Text = "Extreme-Ads.net"
        Me.LinkLabel19.AutoSize = True
        Me.LinkLabel19.Location = New System.Drawing.Point(10, 302)
        Me.LinkLabel19.Text = "LinkGrand.com"
        Me.LinkLabel26.AutoSize = True
        Me.LinkLabel26.Location = New System.Drawing.Point(10, 322)
        Me.LinkLabel26.Text = "Paid.vg"
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.Location = New System.Drawing.Point(10, 342)
        Me.LinkLabel14.Text = "PayClicks.net"
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.Location = New System.Drawing.Point(10, 362)
        Me.LinkLabel13.Text = "PTIndex.com"
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Location = New System.Drawing.Point(10, 382)
        Me.LinkLabel12.Text = "RealBux.com"
        Me.LinkLabel23.AutoSize = True
        Me.LinkLabel23.Location = New System.Drawing.Point(10, 402)
        Me.LinkLabel23.Text = "TitanClicks.com"
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(220, 10)
        Me.Label46.Text = "Výdělek"
        Me.WebBrowser2.Location = New System.Drawing.Point(220, 30)
        Me.WebBrowser2.Size = New System.Drawing.Size(400, 408)
        Me.WebBrowser2.Url = New System.Uri("http://www.calc-author.example/seznam_spol.html")
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Controls.Add(Me.Label46)
        Me.TabPage4.Controls.Add(Me.WebBrowser2)
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(640, 520)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Text = "Kalkulačka výdělku 1.20"
    End Sub
End Class
