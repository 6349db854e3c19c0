' Drives Form1 as the program starts it: the real constructor, Show and Load, then the controls.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class Form1Tests
    ''' <summary>
    ''' The form under test, created anew before each test and disposed after it, so no state
    ''' carries from one test to the next.
    ''' </summary>
    Private Form As Form1

    <SetUp>
    Public Sub ShowForm()
        ' Invariant culture makes numbers parse and format with a period, which expected texts
        ' such as "3.96 $" rely on.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Form = New Form1()
        ' Show raises Load on first display, so the form is filled as it is at program start.
        Form.Show()
    End Sub

    <TearDown>
    Public Sub CloseForm()
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' Every input is set as a string, so malformed values can be entered; PerformClick then runs
    ''' the same handler as a user's click.
    ''' </summary>
    Private Sub Count(ByVal company As String, ByVal premium As Boolean, ByVal ads As String, ByVal refs As String, ByVal days As String)
        Form.ComboBox1.Text = company
        Form.CheckBox1.Checked = premium
        Form.TextBox1.Text = ads
        Form.TextBox2.Text = refs
        Form.TextBox3.Text = days
        Form.Button1.PerformClick()
    End Sub

    ' Counts while a timer closes the message box that the click opens; returns the box's title.
    Private Function BoxTitle(ByVal company As String, ByVal refs As String) As String
        Dim title As String = Nothing
        ' The click waits until its modal box closes, and a WinForms timer ticks through the
        ' message loop the box keeps running, so this handler acts during the wait.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   ' Any open form other than Form is taken as the box; if none is
                                   ' open yet, the next tick tries again.
                                   Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot Form)
                                   If box IsNot Nothing Then
                                       title = box.Text
                                       box.Close()
                                   End If
                               End Sub
        timer.Start()
        Count(company, False, "10", refs, "30")
        ' Disposing stops the timer so it closes no forms in later tests; title stays Nothing if
        ' no box appeared.
        timer.Dispose()
        Return title
    End Function

    <Test>
    Public Sub StartsInCzechWithTheNineteenSites()
        Assert.That(Form.Text, [Is].EqualTo("Kalkulačka výdělku 1.20"))
        Assert.That(Form.ComboBox1.Items.Count, [Is].EqualTo(19))
        Assert.That(Form.ComboBox1.Items(0), [Is].EqualTo("AdBux.org"))
        Assert.That(Form.ComboBox1.Items(18), [Is].EqualTo("TitanClicks.com"))
    End Sub

    <Test>
    Public Sub CountsFreeAndPremiumEarningsOnBothTabs()
        Count("AdBux.org", False, "10", "5", "30")
        Assert.That(Form.Label33.Text, [Is].EqualTo("Váš výdělek je 3.96 $"))
        Assert.That(Form.Label34.Text, Does.StartWith("Tento výsledek nemusí být přesný"))
        Assert.That({Form.Label48.Text, Form.LabelPA.Text, Form.Label49.Text, Form.Label50.Text, Form.Label51.Text, Form.Label52.Text},
                    [Is].EqualTo({"AdBux.org", "Ne", "10", "5", "30", "3.96 $"}))

        Count("AdBux.org", True, "10", "5", "30")
        Assert.That(Form.Label33.Text, [Is].EqualTo("Váš výdělek je 3.39 $"))
        Assert.That(Form.LabelPA.Text, [Is].EqualTo("Ano"))

        Count("EnglandBux.org", True, "10", "0", "30")
        Assert.That(Form.Label52.Text, [Is].EqualTo("3.6 $"))

        Count("Bux.to", False, "10", "5", "30")
        Assert.That(Form.Label52.Text, [Is].EqualTo("18 $"))
        ' For this site the disclaimer label is set to a single space.
        Assert.That(Form.Label34.Text, [Is].EqualTo(" "))
    End Sub

    <Test>
    Public Sub RejectedEntriesLeaveTheLastResult()
        Count("AdBux.org", False, "10", "5", "30")
        ' A non-numeric referral count and an unknown site each raise the error box, and the next
        ' asserts show that neither one overwrote the earlier result.
        Assert.That(BoxTitle("AdBux.org", "abc"), [Is].EqualTo("Chyba!"))
        Assert.That(BoxTitle("Nothing.com", "1"), [Is].EqualTo("Chyba!"))
        Assert.That(Form.Label48.Text, [Is].EqualTo("AdBux.org"))
        Assert.That(Form.Label33.Text, [Is].EqualTo("Váš výdělek je 3.96 $"))
    End Sub

    <Test>
    Public Sub LanguageItemsRenderTheResultAgain()
        Count("AdBux.org", False, "10", "5", "30")
        ' Switching language rewrites the existing result from the last count without another
        ' click.
        Form.AnglickyToolStripMenuItem.PerformClick()
        Assert.That(Form.Label33.Text, [Is].EqualTo("Your earnings are 3.96 $"))
        Assert.That({Form.LabelPA.Text, Form.Label31.Text}, [Is].EqualTo({"No", "Earnings"}))
        Form.ČeskyToolStripMenuItem1.PerformClick()
        Assert.That(Form.Label33.Text, [Is].EqualTo("Váš výdělek je 3.96 $"))
        Form.EnglishToolStripMenuItem.PerformClick()
        Assert.That(Form.Text, [Is].EqualTo("Earn Calculator 1.20"))
    End Sub

    <Test>
    Public Sub SiteItemsOpenTheirPagesThroughXdgOpen()
        Dim browser = IO.Path.GetTempFileName()
        Dim opened = browser + ".urls"
        ' The script appends its first argument to a side file, so opened pages are recorded
        ' instead of shown.
        IO.File.WriteAllText(browser, "#!/bin/sh" + vbLf + "echo ""$1"" >> """ + opened + """" + vbLf)
        Diagnostics.Process.Start("chmod", "+x " + browser).WaitForExit()
        ' xdg-open inherits this environment and runs the script named by BROWSER.
        Environment.SetEnvironmentVariable("BROWSER", browser)
        Form.PaidvgToolStripMenuItem.PerformClick()
        Form.ToolStripMenuItem21.PerformClick()
        Dim deadline = Date.Now.AddSeconds(10)
        ' xdg-open runs apart from the test, so the loop waits up to ten seconds for both lines
        ' before asserting.
        While Date.Now < deadline AndAlso (Not IO.File.Exists(opened) OrElse IO.File.ReadAllLines(opened).Length < 2)
            Threading.Thread.Sleep(100)
        End While
        ' EquivalentTo ignores order, since the two launches may finish in either order.
        Assert.That(IO.File.ReadAllLines(opened), [Is].EquivalentTo({"http://paid.vg/?r=demo_author", "http://www.calc-author.example/statistiky.html"}))
    End Sub
End Class
