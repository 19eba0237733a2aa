Imports System.Net
Public Class mainForm

    Private Sub mainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Empties the ten location labels, including lblIP, but not lblDNSResult, which each DNS
    ''' search overwrites instead.
    ''' </summary>
    Private Sub ClearBoxes()
        lblCapital.Text = ""
        lblCity.Text = ""
        lblCountry.Text = ""
        lblIP.Text = ""
        lblLat.Text = ""
        lblLon.Text = ""
        lblNat.Text = ""
        lblProxy.Text = ""
        lblRegion.Text = ""
        lblZone.Text = ""
    End Sub

    Private Sub btnDNSFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDNSFind.Click

        ClearBoxes()        'Clear all existing text.

        Try
            Dim objHostEntry As IPHostEntry = Dns.GetHostByName(txtDNSFind.Text)
            Dim aryAddress As IPAddress() = objHostEntry.AddressList
            ' Only the first resolved address is shown; an empty address list throws here and
            ' falls through to "None Found".
            lblDNSResult.Text = aryAddress(0).ToString()          'Output the textbox entry as an IP
        Catch
            lblDNSResult.Text = "None Found"        'If any errors occur, simply state so in one of the boxes.
        End Try

    End Sub

    Private Sub btnIPFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIPFind.Click

        ' Clearing first keeps values from the previous IP from showing beside a failed or partial
        ' new lookup.
        ClearBoxes()        'Clear all existing text.

        Try
            If txtIPFind.Text.Length > 0 Then               'If text has been entered...

                Dim IPToSplit() As String = txtIPFind.Text.Split(".")     'Make a string array of the different parts of the entered IPv4 address.

                If IPToSplit.Length > 4 Then lblIP.Text = "Invalid IP Address" : Exit Sub      'An IPv4 address has no more than 4 parts
                If IPToSplit(0) > 255 Or IPToSplit(0) < 0 Then lblIP.Text = "Invalid IP Address" : Exit Sub      'Ensure that none of the 4 parts is below 0 or greater than 255 for an IPv4 address
                If IPToSplit(1) > 255 Or IPToSplit(1) < 0 Then lblIP.Text = "Invalid IP Address" : Exit Sub
                If IPToSplit(2) > 255 Or IPToSplit(2) < 0 Then lblIP.Text = "Invalid IP Address" : Exit Sub
                If IPToSplit(3) > 255 Or IPToSplit(3) < 0 Then lblIP.Text = "Invalid IP Address" : Exit Sub

                Dim URLString As String             'Declare a string to use in the navigation

                URLString = "http://www.geobytes.com/IpLocator.htm?GetLocation&IpAddress=" & txtIPFind.Text       'Create the fully navigable URL based upon the entered IP.

                ' Navigation is asynchronous, so the page is read later by the timer rather than
                ' here.
                webBrowserHidden.Navigate(URLString)        'Send the browser control to that IP, to analyze.

                ' The timer fires every 1000 ms until one pass over the page completes.
                InfoCollector.Start()       'Begin running the InfoCollector Timer event.

            Else

                lblIP.Text = "Invalid IP Address"       'Else, nothing has been entered.

            End If


        Catch ex As Exception

            lblIP.Text = "None Found"       'Any catching errors, enter a standard textbox.

        End Try

    End Sub

    ''' <summary>
    ''' While the new page is still loading, the tick returns before reading the browser's
    ''' document (which may still be the previous address's page), so the timer fires again a
    ''' second later and retries. An exception also skips Stop.
    ''' </summary>
    Private Sub InfoCollector_Tick(sender As Object, e As EventArgs) Handles InfoCollector.Tick

        Try
            If webBrowserHidden.IsBusy Or webBrowserHidden.ReadyState <> WebBrowserReadyState.Complete Then Exit Sub       'Wait until the new page has loaded
            Dim hteInput As HtmlElement             'Declare an HtmlElement which will be used and re-used, while collecting the IP's information
            Dim HTMLElements As HtmlElementCollection = webBrowserHidden.Document.GetElementsByTagName("input")     'Collect all input elements from the browser's page.

            For Each hteInput In HTMLElements               'for each of the input elements...

                ' Each label is filled only by an input whose name matches exactly. A field
                ' missing from the page leaves its label empty from the earlier clear.
                Dim sName As String = hteInput.GetAttribute("name")        'Read the element's name attribute

                If sName = "ro-no_bots_pls13" Then     'If the HTML page features the attribute (And it matches, exactly), then...

                    lblCountry.Text = hteInput.GetAttribute("Value")              'Display the element's value in a selected Label Text-Box

                End If

                If sName = "ro-no_bots_pls15" Then

                    lblRegion.Text = hteInput.GetAttribute("Value")

                End If

                If sName = "ro-no_bots_pls17" Then

                    lblCity.Text = hteInput.GetAttribute("Value")

                End If

                If sName = "ro-no_bots_pls8" Then

                    lblCapital.Text = hteInput.GetAttribute("Value")

                End If

                If sName = "ro-no_bots_pls7" Then

                    lblNat.Text = hteInput.GetAttribute("Value")

                End If

                If sName = "ro-no_bots_pls9" Then

                    lblZone.Text = hteInput.GetAttribute("Value")

                End If

                If sName = "ro-no_bots_pls11" Then

                    lblProxy.Text = hteInput.GetAttribute("Value")

                End If

                If sName = "ro-no_bots_pls10" Then

                    lblLat.Text = hteInput.GetAttribute("Value")

                End If

                If sName = "ro-no_bots_pls19" Then

                    lblLon.Text = hteInput.GetAttribute("Value")

                End If

            Next

            ' Stopping only after a full pass means an exception keeps the timer running.
            InfoCollector.Stop()        'Stop the InfoCollector Timer

        Catch ex As Exception

            ClearBoxes()
            lblIP.Text = "IP Not Found"         'Display an error message

        End Try

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click       'Exit button for mainForm. Standard closing of an application.

        Application.Exit()

    End Sub

    Private Sub btnAbout_Click(sender As Object, e As EventArgs) Handles btnAbout.Click     'About button for mainForm

        Dim Message, Title As String          'Create two string variables. 

        Message = "Created by Jane Doe" & vbCrLf & "Copyright " & Chr(169)         'Input text into those to variables
        Message = Message & " Jane Doe 2013"
        Title = "About"

        MessageBox.Show(Message, Title)         'Display the messagebox. 

    End Sub

End Class
