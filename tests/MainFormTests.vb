Imports NUnit.Framework
Imports IP_Finder

''' <summary>Drives mainForm as the program shows it, through its own buttons.</summary>
<TestFixture>
Public Class MainFormTests

    ''' <summary>
    ''' A fresh form for each test, created and shown in ShowForm and disposed in CloseForm.
    ''' </summary>
    Private form As mainForm

    <SetUp>
    Public Sub ShowForm()
        form = New mainForm()
        ' The form must be shown because PerformClick raises Click only on a button that is
        ' visible and enabled.
        form.Show()
    End Sub

    <TearDown>
    Public Sub CloseForm()
        form.Dispose()
    End Sub

    <Test>
    Public Sub DnsResolverShowsTheFirstAddressOrNoneFound()
        form.txtDNSFind.Text = "localhost"
        form.btnDNSFind.PerformClick()
        Assert.AreEqual("127.0.0.1", form.lblDNSResult.Text)

        form.txtDNSFind.Text = "no-such-host.invalid"
        form.btnDNSFind.PerformClick()
        Assert.AreEqual("None Found", form.lblDNSResult.Text)
    End Sub

    <Test>
    Public Sub IpSearchChecksTheAddressFirst()
        form.txtIPFind.Text = ""
        form.btnIPFind.PerformClick()
        Assert.AreEqual("Invalid IP Address", form.lblIP.Text)

        form.txtIPFind.Text = "300.1.1.1"
        form.btnIPFind.PerformClick()
        Assert.AreEqual("Invalid IP Address", form.lblIP.Text)

        ' Unlike the empty and out-of-range inputs, a three-part address is expected to get past
        ' the address check and end as None Found.
        form.txtIPFind.Text = "10.1.1"
        form.btnIPFind.PerformClick()
        Assert.AreEqual("None Found", form.lblIP.Text)
    End Sub

    ''' <summary>Searches the address and pumps messages until the InfoCollector timer stops, ten seconds at most.</summary>
    Private Function LookUp(address As String) As String()
        form.txtIPFind.Text = address
        form.btnIPFind.PerformClick()
        Dim deadline = DateTime.Now.AddSeconds(10)
        ' The timer ticks only when messages are pumped on this thread, so DoEvents is what lets
        ' the lookup finish; the 20 ms sleep avoids a busy loop.
        Do While form.InfoCollector.Enabled AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.IsFalse(form.InfoCollector.Enabled, "The locator page was never read.")
        Return {form.lblCountry.Text, form.lblRegion.Text, form.lblCity.Text, form.lblCapital.Text, form.lblNat.Text,
                form.lblZone.Text, form.lblProxy.Text, form.lblLat.Text, form.lblLon.Text}
    End Function

    <Test>
    Public Sub IpLocatorFillsTheLabelsFromTheLocatorPage()
        Assert.AreEqual({"United States", "California", "Mountain View", "Washington", "American", "-07:00", "false", "37.3860", "-122.0838"},
                        LookUp("8.8.8.8"))
        Assert.AreEqual({"", "", "", "", "", "", "", "", ""}, LookUp("9.9.9.9"))
    End Sub

    <Test>
    Public Sub AboutOpensABoxTitledAbout()
        Dim title As String = Nothing
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    ' Any open form other than the main one is taken as the box, and the timer
                    ' stops so later ticks close nothing more.
                    If box IsNot form Then title = box.Text : closer.Stop() : box.Close() : Exit For
                Next
            End Sub
        ' The timer starts before the click so that, if the box is modal and the click blocks, its
        ' ticks still run inside that modal loop and close the box.
        closer.Start()
        form.btnAbout.PerformClick()
        closer.Dispose()
        Assert.AreEqual("About", title)
    End Sub

    <Test>
    Public Sub ExitClosesTheWindow()
        form.btnExit.PerformClick()
        Assert.IsFalse(form.Visible)
    End Sub

End Class
