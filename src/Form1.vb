' Estimates how much a user would earn from ad-clicking sites, in Czech or English. Form1_Load
' fills the company list and the default Czech messages. Button1_Click checks the three text
' boxes, then looks up the per-ad and per-referral rates in the free or premium table. It stores
' the inputs and calls ChangeLanguage, which relabels the form and, once LanC is true, calls
' ShowEarnings to draw the result from the stored fields. The language menu items take the same
' ChangeLanguage path, so a result already shown is redrawn in the new language. The many link and
' menu handlers only open web pages through Process.Start.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LabelPA As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents PTIndexcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RealBuxcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TitanClickscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ČeskyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Form-wide state shared by the handlers. Price, Ref and AdC are written by the rate tables.
    ''' APD, AR and NOD hold the last accepted text box strings, which ShowEarnings uses as numbers.
    ''' ErrorM, NoCom, NoNum, AdT and RText hold the messages for the current language. LanC records
    ''' whether the last count found its company in the list. The NumCheck fields only keep the most
    ''' recent IsNumeric results.
    ''' </summary>
    Dim Language As String, Company As String, Price As Double, Cur As String, Ref As Double, AdC As Boolean, AdT As String, ErrorM As String,
        NoCom As String, NumCheck1 As Boolean, NumCheck2 As Boolean, NumCheck3 As Boolean, NoNum As String, APD As String, AR As String, NOD As String,
        RText As String, LanC As Boolean
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list entries must match the strings compared in PriceValueFree and PriceValuePremium
        ' character for character. Button1_Click accepts a company only when ComboBox1.Items
        ' contains it, so a name added here also needs a branch in both tables.
        ComboBox1.Items.Add("AdBux.org")
        ComboBox1.Items.Add("AdCash.org")
        ComboBox1.Items.Add("AdverCash.net")
        ComboBox1.Items.Add("BuxGalore.com")
        ComboBox1.Items.Add("Bux.to")
        ComboBox1.Items.Add("Clix4Coins.com")
        ComboBox1.Items.Add("Clix-Hits.com")
        ComboBox1.Items.Add("CliXnCASH.com")
        ComboBox1.Items.Add("ClixSense.com")
        ComboBox1.Items.Add("DaddyBux.com")
        ComboBox1.Items.Add("DonkeyMails.com")
        ComboBox1.Items.Add("EnglandBux.org")
        ComboBox1.Items.Add("Extreme-Ads.net")
        ComboBox1.Items.Add("LinkGrand.com")
        ComboBox1.Items.Add("Paid.vg")
        ComboBox1.Items.Add("PayClicks.net")
        ComboBox1.Items.Add("PTIndex.com")
        ComboBox1.Items.Add("RealBux.com")
        ComboBox1.Items.Add("TitanClicks.com")
        ' Czech is the starting language, so the messages below are the Czech ones. Language is a
        ' plain string, and any value other than "English" is treated as Czech further on.
        Language = "Czech"
        Price = 0
        Cur = "$"
        Ref = 0
        AdC = False
        NoCom = "Není vybrána žádná společnost"
        ErrorM = "Chyba!"
        NumCheck1 = True
        NumCheck2 = True
        NumCheck3 = True
        NoNum = "Všechny hodnoty musí být zadány číselně!"
        ' These start from the text boxes' designer text. ShowEarnings cannot read them before a
        ' count, because LanC stays False until Button1_Click accepts a company and replaces them.
        APD = TextBox1.Text
        AR = TextBox2.Text
        NOD = TextBox3.Text
        AdT = "Tento výsledek nemusí být přesný, jelikož ceny reklam mohu být rozdílné"
        RText = "Váš výdělek je"
        ' Starts False, so language switches do not call ShowEarnings until LanC is set.
        LanC = False
    End Sub
    ''' <summary>
    ''' Every menu item in the Handles list shares this one handler, so they all open the same page.
    ''' Process.Start with an address hands it to the shell, which opens the default browser.
    ''' </summary>
    Private Sub StatistikyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatistikyToolStripMenuItem.Click,
        ToolStripMenuItem2.Click, ToolStripMenuItem3.Click, ToolStripMenuItem4.Click, ToolStripMenuItem5.Click, ToolStripMenuItem6.Click, ToolStripMenuItem7.Click, ToolStripMenuItem8.Click, ToolStripMenuItem9.Click, ToolStripMenuItem10.Click, ToolStripMenuItem11.Click,
        ToolStripMenuItem12.Click, ToolStripMenuItem13.Click, ToolStripMenuItem15.Click, ToolStripMenuItem16.Click, ToolStripMenuItem17.Click, ToolStripMenuItem18.Click, ToolStripMenuItem19.Click, ToolStripMenuItem20.Click, ToolStripMenuItem21.Click
        Process.Start("http://www.calc-author.example/statistiky.html")
    End Sub

    Private Sub ZačněteVydělávatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vydelekToolStripMenuItem.Click
        Process.Start("http://www.calc-author.example/seznam_spol.html")
    End Sub
    ''' <summary>
    ''' The End statement stops the whole process at once rather than closing the form through its
    ''' normal close path.
    ''' </summary>
    Private Sub KonecToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KonecToolStripMenuItem.Click
        End
    End Sub
    Private Sub OProgramuToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OProgramuToolStripMenuItem1.Click
        ' AboutProgram gets the Language field, which both language handlers update before they
        ' relabel the form.
        AboutProgram(Language)
    End Sub
    Private Sub ZkontrolovatVerziToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZkontrolovatVerziToolStripMenuItem.Click
        Process.Start("http://www.calc-author.example/kalkulacka.html")
    End Sub
    Private Sub AutorovyStránkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorovyStránkyToolStripMenuItem.Click
        Process.Start("http://www.calc-author.example")
    End Sub
    ''' <summary>
    ''' Both Czech menu items, one per menu, run this same handler.
    ''' </summary>
    Private Sub ČeskyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ČeskyToolStripMenuItem.Click, ČeskyToolStripMenuItem1.Click
        Language = "Czech"
        ChangeLanguage(Language)
    End Sub
    ''' <summary>
    ''' This handler and each one below it pair a link label with the matching company menu item.
    ''' Each opens one fixed sign-up address for its company and touches no form state.
    ''' </summary>
    Private Sub LinkLabel26_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel26.LinkClicked, PaidvgToolStripMenuItem.Click
        Process.Start("http://paid.vg/?r=demo_author")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.LinkClicked, AdBuxorgToolStripMenuItem.Click
        Process.Start("http://adbux.org/?r=demo_author")
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel16.LinkClicked, AdCashorgToolStripMenuItem.Click
        Process.Start("http://adcash.org/reflink.aspx?mid=REFERRAL_ID")
    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel15.LinkClicked, AdverCashnetToolStripMenuItem.Click
        Process.Start("http://www.advercash.net/signup.php?ref=demo_author")
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel10.LinkClicked, BuxtoToolStripMenuItem.Click
        Process.Start("http://bux.to/?r=demo_author")
    End Sub

    Private Sub LinkLabel25_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel25.LinkClicked, BuxGalorecomToolStripMenuItem.Click
        Process.Start("http://www.buxgalore.com/?r=demo_author")
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel9.LinkClicked, Clix4CoinscomToolStripMenuItem.Click
        Process.Start("http://clix4coins.com/index1.php?ref=demo_author")
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel8.LinkClicked, ClixHitscomToolStripMenuItem.Click
        Process.Start("http://www.clix-hits.com/?r=demo_author")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel7.LinkClicked, CliXnCASHcomToolStripMenuItem.Click
        Process.Start("http://www.clixncash.com/index.php?ref=demo_author")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel6.LinkClicked, ClixSencecomToolStripMenuItem.Click
        Process.Start("http://www.clixsense.com/?REFERRAL_ID")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel5.LinkClicked, DaddyBuxcomToolStripMenuItem.Click
        Process.Start("http://www.daddybux.com/?r=demo_author")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel4.LinkClicked, DonkeyMailscomToolStripMenuItem.Click
        Process.Start("http://www.donkeymails.com/pages/index.php?refid=demo_authory")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel3.LinkClicked, EnglandBuxorgToolStripMenuItem.Click
        Process.Start("http://englandbux.org/pages/index.php?refid=demo_author")
    End Sub

    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel20.LinkClicked, ExtremeAdsnetToolStripMenuItem.Click
        Process.Start("http://www.extreme-ads.net/?r=demo_author")
    End Sub

    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel19.LinkClicked, LinkGrandcomToolStripMenuItem.Click
        Process.Start("http://www.linkgrand.com/?r=REFERRAL_ID")
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel14.LinkClicked, PayClicksnetToolStripMenuItem.Click
        Process.Start("http://payclicks.net/?r=demo_author")
    End Sub

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel13.LinkClicked, PTIndexcomToolStripMenuItem.Click
        Process.Start("http://PTIndex.com/?r=demo_author")
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel12.LinkClicked, RealBuxcomToolStripMenuItem.Click
        Process.Start("http://www.realbux.com/?r=demo_author")
    End Sub

    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel23.LinkClicked, TitanClickscomToolStripMenuItem.Click
        Process.Start("http://www.titanclicks.com/index.php?ref=demo_author")
    End Sub

    Private Sub AnglickyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnglickyToolStripMenuItem.Click, EnglishToolStripMenuItem.Click
        Language = "English"
        ChangeLanguage(Language)
    End Sub

    ''' <summary>
    ''' Rewrites every visible caption and stored message in one pass. The parameter shadows the
    ''' Language field, and callers set the field first so AboutProgram later sees the same choice.
    ''' The return value of 0 is not used by its callers.
    ''' </summary>
    Function ChangeLanguage(ByVal Language)
        ' Only the exact string "English" picks the English texts. Every other value falls through
        ' to the Czech branch.
        If Language = "English" Then
            AToolStripMenuItem.Text = "How does it work"
            StatistikyToolStripMenuItem.Text = "Stats"
            vydelekToolStripMenuItem.Text = "Start to earn"
            KonecToolStripMenuItem.Text = "End"
            JazykToolStripMenuItem.Text = "Language"
            OProgramuToolStripMenuItem.Text = "About program"
            OProgramuToolStripMenuItem1.Text = "About program"
            ZkontrolovatVerziToolStripMenuItem.Text = "Check new version"
            AutorovyStránkyToolStripMenuItem.Text = "Autor's sites"
            TabPage1.Text = "Calculator"
            TabPage2.Text = "Table"
            TabPage3.Text = "Stats"
            TabPage4.Text = "Start to earn"
            GroupBox1.Text = "Enter info"
            Label1.Text = "Company"
            CheckBox1.Text = "Premium account"
            Label2.Text = "Number of ads per day"
            Label3.Text = "Number of active referrals"
            Label4.Text = "Number of days when You are clicking"
            Button1.Text = "Count earnings"
            ' RText is the prefix ShowEarnings puts in front of the number. It changes here, but
            ' the result label only shows the new prefix after ShowEarnings runs at the end of
            ' this function.
            RText = "Your earnings are"
            GroupBox2.Text = "Register"
            Label26.Text = "Companies"
            Label27.Text = "Premium account"
            Label28.Text = "Ads per day"
            Label29.Text = "Active referrals"
            Label30.Text = "Time"
            Label31.Text = "Earnings"
            Label46.Text = "Earnings"
            Label47.Text = "Companies"
            ' Only the placeholder prompt is translated. A company name the user has picked or
            ' typed is left as it is, because it matches neither placeholder.
            If ComboBox1.Text = "Vyberte společnost" Then
                ComboBox1.Text = "Select company"
            End If
            ' LabelPA in the Table tab is rebuilt from the checkbox's current state, not from the
            ' state at the last count. Ticking the box and then switching language changes this
            ' cell without a recount.
            If CheckBox1.Checked = False Then
                LabelPA.Text = "No"
            Else
                LabelPA.Text = "Yes"
            End If
            ToolStripMenuItem1.Text = "Register"
            RegistraceToolStripMenuItem.Text = "Stats"
            ' These messages are read later by Button1_Click's number check and by the error box
            ' in both rate tables. They must be set here for a later error to appear in this
            ' language.
            AdT = "This result may not be perfect, because each ad can paid differently"
            NoCom = "There is not select any company. Plese select it again."
            ErrorM = "Error!"
            NoNum = "All items must be numeric!"
            ' AdC comes from the last table lookup and marks rows whose result carries the
            ' accuracy warning. A single space, rather than an empty string, is used to blank the
            ' label.
            If AdC = True Then
                Label34.Text = AdT
            Else
                Label34.Text = " "
            End If
            ' The window title carries the version text that AboutProgram also shows. Both must be
            ' changed together.
            Me.Text = "Earn Calculator 1.20"
        Else
            ' The Czech branch sets the same controls and fields as the English one. A control
            ' added to one branch needs adding to the other, or it keeps the old language after a
            ' switch.
            AToolStripMenuItem.Text = "Jak to funguje"
            StatistikyToolStripMenuItem.Text = "Statistiky"
            vydelekToolStripMenuItem.Text = "Začněte vydělávat"
            KonecToolStripMenuItem.Text = "Konec"
            JazykToolStripMenuItem.Text = "Jazyk"
            OProgramuToolStripMenuItem.Text = "O programu"
            OProgramuToolStripMenuItem1.Text = "O programu"
            ZkontrolovatVerziToolStripMenuItem.Text = "Zkontrolovat verzi"
            AutorovyStránkyToolStripMenuItem.Text = "Autorovy stránky"
            TabPage1.Text = "Kalkulačka"
            TabPage2.Text = "Tabulka"
            TabPage3.Text = "Statistiky"
            TabPage4.Text = "Začněte vydělávat"
            GroupBox1.Text = "Zadejte údaje"
            Label1.Text = "Společnost"
            CheckBox1.Text = "Premium účet"
            Label2.Text = "Počet reklam denně"
            Label3.Text = "Počet aktivních referralů"
            Label4.Text = "Počet dnů, po které klikáte"
            Button1.Text = "Spočítej výdělek"
            RText = "Váš výdělek je"
            GroupBox2.Text = "Registrujte se"
            Label26.Text = "Společnosti"
            Label27.Text = "Premium účet"
            Label28.Text = "Reklamy za den"
            Label29.Text = "Aktivní referralové"
            Label30.Text = "Doba"
            Label31.Text = "Výdělek"
            Label46.Text = "Výdělek"
            Label47.Text = "Společnosti"
            ' This mirrors the English branch, turning the English placeholder back into the Czech
            ' one.
            If ComboBox1.Text = "Select company" Then
                ComboBox1.Text = "Vyberte společnost"
            End If
            If CheckBox1.Checked = False Then
                LabelPA.Text = "Ne"
            Else
                LabelPA.Text = "Ano"
            End If
            ToolStripMenuItem1.Text = "Registrace"
            RegistraceToolStripMenuItem.Text = "Statistiky"
            AdT = "Tento výsledek nemusí být přesný, jelikož ceny reklam mohu být rozdílné"
            NoCom = "Není vybrána žádná společnost. Zkuste ji vybrat znovu."
            ErrorM = "Chyba!"
            NoNum = "Všechny hodnoty musí být zadány číselně!"
            ' As in the English branch, the warning depends only on AdC from the last lookup.
            If AdC = True Then
                Label34.Text = AdT
            Else
                Label34.Text = " "
            End If
            Me.Text = "Kalkulačka výdělku 1.20"
        End If
        ' ShowEarnings runs last so it sees the strings just set above. LanC starts False in
        ' Form1_Load, so ShowEarnings is skipped until LanC is set.
        If LanC = True Then
            ShowEarnings()
        End If
        Return 0
    End Function

    Function AboutProgram(ByVal Language)
        ' The same English-or-Czech rule as ChangeLanguage applies. The modal box blocks the form
        ' until it is closed, and the returned 0 is discarded.
        If Language = "English" Then
            MsgBox("Author: demo_author" + vbNewLine + "Program name: Earn Calculator" + vbNewLine + "Program version: 1.20" + vbNewLine + "Contact: demo_author@mail.example", vbInformation, "About program")
        Else
            MsgBox("Autor: demo_author" + vbNewLine + "Název programu: Kalkulačka výdělku" + vbNewLine + "Verze programu: 1.20" + vbNewLine + "Kontakt: demo_author@mail.example", vbInformation, "O programu")
        End If
        Return 0
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text boxes are checked before the fields take them, so a rejected entry leaves the
        ' last result and its fields as they were.
        NumCheck1 = IsNumeric(TextBox1.Text)
        ' Each value is checked with IsNumeric, which follows the current culture, so a decimal
        ' written with the local separator is accepted.
        NumCheck2 = IsNumeric(TextBox2.Text)
        NumCheck3 = IsNumeric(TextBox3.Text)
        ' VB's Or evaluates all three checks. If any one box fails, the shared NoNum box appears
        ' and nothing else changes.
        If NumCheck1 = False Or NumCheck2 = False Or NumCheck3 = False Then
            MsgBox(NoNum, vbCritical, ErrorM)
            Exit Sub
        End If
        ' Company is the combo's text, so it may be a typed value as well as a list item. A typed
        ' value that matches no table branch is caught just below.
        Company = ComboBox1.Text
        ' The tables get the Price and Ref fields ByRef and write the new rates straight into
        ' them. They also set AdC. An unknown name leaves Price and Ref at their previous values,
        ' sets AdC to False and shows the NoCom box.
        If CheckBox1.Checked = True Then
            PriceValuePremium(Price, Ref)
        Else
            PriceValueFree(Price, Ref)
        End If
        ' A company that no table holds has had its NoCom box already and gets no result.
        LanC = ComboBox1.Items.Contains(Company)
        If LanC = False Then
            Exit Sub
        End If
        ' The inputs are stored only after the company is accepted. A failed lookup keeps the
        ' previous count's values for any later redraw.
        APD = TextBox1.Text
        AR = TextBox2.Text
        NOD = TextBox3.Text
        ' ChangeLanguage renders Label34 and LabelPA, then calls ShowEarnings because LanC is set.
        ChangeLanguage(Language)
    End Sub

    ''' <summary>
    ''' Shows the last counted result in the current language from the stored fields alone, on the
    ''' Calculator tab and in the Table tab's row. The return value of 0 is not used.
    ''' </summary>
    Function ShowEarnings()
        Dim Earnings As Double
        ' APD, AR and NOD are strings. VB converts them to Double here, and Button1_Click's
        ' IsNumeric check makes that conversion succeed. Ref is paid per referral ad view. Example
        ' with Price 0.01, Ref 0.005, 10 ads a day, 5 referrals and 30 days: (10*0.01 +
        ' 10*5*0.005)*30 = (0.1 + 0.25)*30 = 10.5.
        Earnings = (APD * Price + APD * AR * Ref) * NOD
        ' The Double is joined to the text with no rounding or fixed format, so the current
        ' culture decides the decimal separator. The currency sign from Cur always follows the
        ' number.
        Label33.Text = RText & " " & Earnings & " " & Cur
        ' Label48 to Label52 form the single result row on the Table tab. Each count overwrites it
        ' rather than adding a row.
        Label48.Text = Company
        Label49.Text = APD
        Label50.Text = AR
        Label51.Text = NOD
        Label52.Text = Earnings & " " & Cur
        Return 0
    End Function

    ''' <summary>
    ''' This is the free-account rate table. Price is the payment per own ad view and Ref the
    ''' payment per referral ad view. The ByRef parameters shadow the fields of the same names, so
    ''' Button1_Click's fields receive the values.
    ''' </summary>
    Function PriceValueFree(ByRef Price, ByRef Ref)
        If Company = "AdBux.org" Then
            Price = (0.0022)
            ' Rows that set Ref = Price pay a referral view the same as an own view. Other rows
            ' set a separate, lower rate.
            Ref = Price
            ' AdC is True only for the rows whose result is shown with the AdT warning in Label34.
            AdC = True
        ElseIf Company = "AdCash.org" Then
            Price = (0.0021)
            Ref = Price
            AdC = True
        ElseIf Company = "AdverCash.net" Then
            Price = (0.007)
            Ref = Price
            AdC = True
        ElseIf Company = "BuxGalore.com" Then
            Price = (0.02)
            Ref = (0.0015)
            AdC = False
        ElseIf Company = "Bux.to" Then
            Price = (0.01)
            Ref = Price
            AdC = False
        ElseIf Company = "Clix4Coins.com" Then
            Price = (0.02)
            Ref = (0.01)
            AdC = False
        ElseIf Company = "Clix-Hits.com" Then
            Price = (0.005)
            Ref = (0.0025)
            AdC = False
        ElseIf Company = "CliXnCASH.com" Then
            Price = (0.0013)
            Ref = (0.0001)
            AdC = True
        ElseIf Company = "ClixSense.com" Then
            Price = (0.01)
            Ref = (0.005)
            AdC = False
        ElseIf Company = "DaddyBux.com" Then
            Price = (0.01)
            Ref = Price
            AdC = False
        ElseIf Company = "DonkeyMails.com" Then
            Price = (0.0018)
            Ref = Price
            AdC = True
        ElseIf Company = "EnglandBux.org" Then
            Price = (0.01)
            Ref = Price
            AdC = True
        ElseIf Company = "Extreme-Ads.net" Then
            Price = (0.01)
            Ref = (0.005)
            AdC = False
        ElseIf Company = "LinkGrand.com" Then
            Price = (0.003)
            Ref = (0.0009)
            AdC = False
        ElseIf Company = "Paid.vg" Then
            Price = (0.01)
            Ref = Price
            AdC = False
        ElseIf Company = "PayClicks.net" Then
            Price = (0.003)
            Ref = (0.0015)
            AdC = False
        ElseIf Company = "PTIndex.com" Then
            Price = (0.01)
            Ref = (0.005)
            AdC = False
        ElseIf Company = "RealBux.com" Then
            Price = (0.0015)
            Ref = Price
            AdC = False
        ElseIf Company = "TitanClicks.com" Then
            Price = (0.0088)
            Ref = Price
            AdC = True
        Else
            AdC = False
            MsgBox(NoCom, vbCritical, ErrorM)
        End If
        ' The returned value is ignored by Button1_Click. The result travels only through the
        ' ByRef parameters and AdC.
        Return Price
    End Function

    ''' <summary>
    ''' This is the premium-account table, with the same company branches and the same meaning of
    ''' Price, Ref and AdC as PriceValueFree. Button1_Click picks it when CheckBox1 is ticked.
    ''' </summary>
    Function PriceValuePremium(ByRef Price, ByRef Ref)
        If Company = "AdBux.org" Then
            ' Premium rows often differ from the free table in Price, Ref or both. A row whose
            ' rates or AdC change has to be edited in the matching table on purpose.
            Price = (0.0033)
            Ref = (0.0016)
            AdC = True
        ElseIf Company = "AdCash.org" Then
            Price = (0.0021)
            Ref = Price
            AdC = True
        ElseIf Company = "AdverCash.net" Then
            Price = (0.007)
            Ref = Price
            AdC = True
        ElseIf Company = "BuxGalore.com" Then
            Price = (0.024)
            Ref = (0.003)
            AdC = False
        ElseIf Company = "Bux.to" Then
            Price = (0.0125)
            Ref = Price
            AdC = False
        ElseIf Company = "Clix4Coins.com" Then
            Price = (0.02)
            Ref = Price
            AdC = False
        ElseIf Company = "Clix-Hits.com" Then
            Price = (0.0075)
            Ref = Price
            AdC = False
        ElseIf Company = "CliXnCASH.com" Then
            Price = (0.003)
            Ref = (0.0004)
            AdC = True
        ElseIf Company = "ClixSense.com" Then
            Price = (0.01)
            Ref = Price
            AdC = False
        ElseIf Company = "DaddyBux.com" Then
            Price = (0.012)
            Ref = Price
            AdC = False
        ElseIf Company = "DonkeyMails.com" Then
            Price = (0.0023)
            Ref = Price
            AdC = True
        ElseIf Company = "EnglandBux.org" Then
            Price = (0.012)
            Ref = Price
            AdC = True
        ElseIf Company = "Extreme-Ads.net" Then
            Price = (0.03)
            Ref = (0.01)
            AdC = False
        ElseIf Company = "LinkGrand.com" Then
            Price = (0.003)
            Ref = Price
            AdC = False
        ElseIf Company = "Paid.vg" Then
            Price = (0.015)
            Ref = (0.012)
            AdC = False
        ElseIf Company = "PayClicks.net" Then
            Price = (0.003)
            Ref = (0.0017)
            AdC = False
        ElseIf Company = "PTIndex.com" Then
            Price = (0.01)
            Ref = (0.0115)
            AdC = False
        ElseIf Company = "RealBux.com" Then
            Price = (0.0015)
            Ref = Price
            AdC = False
        ElseIf Company = "TitanClicks.com" Then
            Price = (0.02)
            Ref = (0.01)
            AdC = True
        Else
            AdC = False
            MsgBox(NoCom, vbCritical, ErrorM)
        End If
        ' As in PriceValueFree, this return value goes unused.
        Return Price
    End Function
End Class
