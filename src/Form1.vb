' Shows the machine's public IP details, local IPv4 address and default gateway in one window, and
' checks a server for a newer release. On load it starts the update check on its own thread, then
' pings a host. If the ping is answered, it runs GetIpInfo on a background thread; with no reply
' it tells the user and exits. GetIpInfo downloads each field as plain text from ipinfo.io, then
' passes everything to the UI thread in one Invoke, where getlocalip, the flag download and the
' country-name lookup also run. The refresh link clears the labels, shows the spinners and
' disables the links and control box before starting another lookup, and the lookup turns them
' back on. Each remaining link either copies one label to the clipboard or opens a page or program
' through the shell.
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading

''' <summary>
''' Worker threads reach the controls only through Me.Invoke, while click handlers run on the UI
''' thread and change controls directly.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' IsNewVersion compares this with the first line of the server's version file. It must keep at
    ''' least a major and a minor part, because System.Version rejects a single number; the check
    ''' would then end in its catch and show the parse error in lbcekupdate.
    ''' </summary>
    Private Const CurrentVersion As String = "13.0"
    ''' <summary>
    ''' Joined directly to VersionFile to form the request URI, so VersionFile keeps its leading
    ''' slash and this value has no trailing one.
    ''' </summary>
    Private Const FtpServer As String = "ftp://updates.example"
    ''' <summary>
    ''' Sent together with FtpPassword as a NetworkCredential on each version request.
    ''' </summary>
    Private Const FtpUsername As String = "YOUR_FTP_USERNAME"
    Private Const FtpPassword As String = "YOUR_FTP_PASSWORD"
    ''' <summary>
    ''' The first line of this file must be a dotted version such as 13.1 for IsNewVersion to parse
    ''' it.
    ''' </summary>
    Private Const VersionFile As String = "/SoftwareUpdate/SPI/version.txt"
    Private Const DownloadFile As String = "/SoftwareUpdate/SPI/spi_update.exe"

    Private flagurl As String
    Private downloadThread As Thread
    ''' <summary>
    ''' Set by CheckForUpdatesAsync, which Load calls first, and read by Form1_FormClosing, which
    ''' compares it with the current thread before aborting it.
    ''' </summary>
    Private updateThread As Thread

    ''' <summary>
    ''' Returns at once. The thread is not marked as background, so it alone can keep the process
    ''' running until the FTP request ends.
    ''' </summary>
    Public Sub CheckForUpdatesAsync()
        updateThread = New Thread(AddressOf CheckForUpdates)
        updateThread.Start()
    End Sub

    ''' <summary>
    ''' Runs on the thread started by CheckForUpdatesAsync, so label changes go through Me.Invoke.
    ''' That thread is not a background thread, so the process stays alive until this check returns
    ''' or Form1_FormClosing aborts it.
    ''' </summary>
    Private Sub CheckForUpdates()
        Try
            Dim latestVersion As String = GetLatestVersionFromFtp()
            ' An empty version file makes ReadLine return Nothing, which is reported as up to date
            ' rather than as a failure. Example: 13.1 on the server against 13.0 here compares
            ' greater and offers the update, while 13.0 or 12.9 falls to the up-to-date message.
            If latestVersion IsNot Nothing AndAlso IsNewVersion(CurrentVersion, latestVersion) Then
                Dim result = MessageBox.Show($"Version {latestVersion} is available for download." & vbCrLf & "Would you like to download it?", "Update Available", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                ' Yes opens the download in the default browser and exits. The closing handler
                ' sees that it is running on this same thread and does not abort it.
                If result = DialogResult.Yes Then
                    System.Diagnostics.Process.Start("https://author.example/spi_update.exe")
                    Application.Exit()
                Else
                    ' Declining leaves the status label enabled and reveals LinkLabel13, which
                    ' opens the same download later.
                    Me.Invoke(Sub() lbcekupdate.Text = $"Version {latestVersion} is available.")
                    Me.Invoke(Sub() lbcekupdate.Enabled = True)
                    Me.Invoke(Sub() LinkLabel13.Visible = True)
                End If
            Else
                Me.Invoke(Sub() lbcekupdate.Text = "You are using the latest version.")
            End If
        Catch ex As ThreadAbortException
            ' Form1_FormClosing aborted the check; the form is closing, so there is nothing to show.
        Catch ex As Exception
            ' Any FTP, network or version-parse failure lands here. The message replaces the
            ' status text, and the control box and icon are turned on in case GetIpInfo has not
            ' done so yet.
            Me.Invoke(Sub() lbcekupdate.Text = ex.Message)
            Me.Invoke(Sub()
                          ControlBox = True
                          ShowIcon = True
                      End Sub)
        End Try
    End Sub

    Private Function GetLatestVersionFromFtp() As String
        ' Downloads the version file only; the caller uses just its first line.
        Dim request As FtpWebRequest = CType(WebRequest.Create($"{FtpServer}{VersionFile}"), FtpWebRequest)
        request.Method = WebRequestMethods.Ftp.DownloadFile
        request.Credentials = New NetworkCredential(FtpUsername, FtpPassword)

        Using response As FtpWebResponse = CType(request.GetResponse(), FtpWebResponse)
            Using responseStream As Stream = response.GetResponseStream()
                Using reader As StreamReader = New StreamReader(responseStream)
                    ' Returns the first line, or Nothing for an empty file. The nested Using
                    ' blocks close the reader, stream and response on the way out, also when the
                    ' read throws.
                    Return reader.ReadLine()
                End Using
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Both strings go through System.Version, which compares part by part and ranks an absent part
    ''' below zero. Example: 13.0.1 against 13.0 has build 1 against none, so it counts as newer.
    ''' 13.10 against 13.9 compares minor 10 with 9 and is newer, where a text comparison would say
    ''' otherwise.
    ''' </summary>
    Private Function IsNewVersion(currentVersion As String, latestVersion As String) As Boolean
        Dim latest As Version = New Version(latestVersion)
        Dim current As Version = New Version(currentVersion)
        Return latest.CompareTo(current) > 0
    End Function

    ''' <summary>
    ''' Fetches the whole file into memory before decoding it as an image. A failed download or
    ''' unreadable data throws to the caller.
    ''' </summary>
    Private Function DownloadImage(ByVal url As String) As Image
        Using wc As New WebClient()
            Dim data As Byte() = wc.DownloadData(url)
            ' The stream is left open, since the image reads from it for as long as it is shown.
            Dim mem As New MemoryStream(data)
            Return Image.FromStream(mem)
        End Using
    End Function

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The update check's own Yes answer closes the form through Application.Exit, and that
        ' thread is left to finish.
        If updateThread IsNot Thread.CurrentThread Then updateThread.Abort()
    End Sub

    ''' <summary>
    ''' The update check starts before the connectivity test, so it runs even when the ping fails
    ''' and the app is about to exit.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.CheckForUpdatesAsync()

        If CheckInternetConnection() Then
            Dim thread As New Thread(AddressOf Me.GetIpInfo)
            ' Marked background so a pending lookup does not keep the process alive after the
            ' window closes. The refresh link starts its lookup as a foreground thread instead.
            thread.IsBackground = True
            thread.Start()
        Else
            MsgBox("Your device is not connected to a network !", vbExclamation, "Please Try Again ...")
            Application.Exit()
        End If

    End Sub

    ''' <summary>
    ''' Returns True only on an echo reply from the host named in the environment variable
    ''' SPI_PING_HOST, or from 8.8.8.8 when it is unset. A network that blocks ping counts as not
    ''' connected, and any exception gives False.
    ''' </summary>
    Public Function CheckInternetConnection() As Boolean
        Try
            Dim ping As New Ping()
            ' Ping.Send with only a host uses the class's default timeout, so with no reply Load
            ' waits that long on the UI thread before deciding.
            Dim reply As PingReply = ping.Send(If(Environment.GetEnvironmentVariable("SPI_PING_HOST"), "8.8.8.8"))
            Return reply.Status = IPStatus.Success
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Called from inside GetIpInfo's Invoke, so it runs on the UI thread and can set labels
    ''' directly. The window stays unresponsive while the route table is read.
    ''' </summary>
    Public Sub getlocalip()
        Dim strHostName As String = Dns.GetHostName()
        Dim addresses As IPAddress() = Dns.GetHostAddresses(strHostName)

        ' Takes the first IPv4 address the host name resolves to and skips IPv6 entries. If there
        ' are none, lblocalip keeps whatever text it had, which is empty after a refresh.
        For Each address As IPAddress In addresses
            If address.AddressFamily = AddressFamily.InterNetwork Then
                lblocalip.Text = address.ToString()
                Exit For
            End If
        Next

        Try
            Dim process As New Process()
            process.StartInfo.FileName = "cmd.exe"
            process.StartInfo.Arguments = "/c route print"
            process.StartInfo.UseShellExecute = False
            process.StartInfo.RedirectStandardOutput = True
            process.StartInfo.CreateNoWindow = True
            process.Start()

            ' Reads all output before waiting for exit, so a full output pipe cannot stall the
            ' child process while this thread waits on it.
            Dim output As String = process.StandardOutput.ReadToEnd()
            process.WaitForExit()
            process.Dispose()

            Dim regex As New Regex("0\.0\.0\.0\s+\d+\.\d+\.\d+\.\d+\s+(\d+\.\d+\.\d+\.\d+)")
            Dim match As Match = regex.Match(output)

            If match.Success Then
                lbgateway.Text = match.Groups(1).Value
            Else
                lbgateway.Text = "None"
            End If
        Catch ex As Exception
            ' If cmd.exe cannot be started or its output cannot be read, the gateway shows None,
            ' the same as when no default route is found.
            lbgateway.Text = "None"
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, and every control change goes through Me.Invoke. On success it
    ''' hides the spinners and re-enables the links that the refresh handler disabled; on failure it
    ''' gives back only the control box and the refresh link.
    ''' </summary>
    Private Sub GetIpInfo()

        Try
            ' Download the public ip.
            Dim ip As String, city As String, region As String, country As String, loc As String, org As String, timezone As String
            ' Seven separate requests on one client, each returning a single field as text. If any
            ' one throws, the remaining requests are skipped and control goes to the catch before
            ' any label has changed.
            With New WebClient
                ip = .DownloadString("http://ipinfo.io/ip").Trim()
                city = .DownloadString("http://ipinfo.io/city").Trim()
                region = .DownloadString("http://ipinfo.io/region").Trim()
                country = .DownloadString("http://ipinfo.io/country").Trim()
                loc = .DownloadString("http://ipinfo.io/loc").Trim()
                org = .DownloadString("http://ipinfo.io/org").Trim()
                timezone = .DownloadString("http://ipinfo.io/timezone").Trim()
            End With
            ' Put the IP data into the UI.
            Me.Invoke(Sub()
                          ' Every download has finished by now, so all labels change together in
                          ' this one synchronous call to the UI thread.
                          lbip.Text = ip
                          lbcity.Text = city
                          lbregion.Text = region
                          lbcountry.Text = country
                          lblocation.Text = loc
                          lbprovider.Text = org
                          lbtimezone.Text = timezone
                          ' getlocalip runs here instead of on the worker because it writes to
                          ' labels and starts a process whose result goes straight into lbgateway.
                          getlocalip()
                          ' Hiding these pictures marks each value as loaded. The refresh link
                          ' makes them visible again.
                          PictureBox1.Visible = False
                          PictureBox2.Visible = False
                          PictureBox3.Visible = False
                          PictureBox4.Visible = False
                          PictureBox5.Visible = False
                          PictureBox6.Visible = False
                          PictureBox7.Visible = False
                          PictureBox9.Visible = False
                          PictureBox10.Visible = False
                          LinkLabel1.Enabled = True
                          LinkLabel2.Enabled = True
                          LinkLabel3.Enabled = True
                          LinkLabel4.Enabled = True
                          LinkLabel5.Enabled = True
                          LinkLabel6.Enabled = True
                          LinkLabel7.Enabled = True
                          LinkLabel8.Enabled = True
                          LinkLabel11.Enabled = True
                          LinkLabel12.Enabled = True
                          ' The designer starts the form without a control box. It comes back only
                          ' after the data is shown here, or when this lookup or the update check
                          ' fails.
                          ControlBox = True
                          ' This runs after the links and control box are restored. If the flag
                          ' download throws, Invoke rethrows it on the worker and the outer catch
                          ' runs, so the country name lookup below is skipped and lbcountry keeps
                          ' the raw code. The code is lowercased to build the file name.
                          Me.PictureBox8.Image = DownloadImage("http://www.geonames.org/flags/x/" + country.ToLower() + ".gif")
                          ' The table is built again on each lookup. A Hashtable compares keys
                          ' case-sensitively by default, so only an exact uppercase two-letter
                          ' code finds a name, and Add would throw on a repeated key.
                          Dim countries As New Hashtable()
                          countries.Add("AF", "Afghanistan")
                          countries.Add("AL", "Albania")
                          countries.Add("DZ", "Algeria")
                          countries.Add("AS", "American Samoa")
                          countries.Add("AD", "Andorra")
                          countries.Add("AO", "Angola")
                          countries.Add("AI", "Anguilla")
                          countries.Add("AQ", "Antarctica")
                          countries.Add("AG", "Antigua and Barbuda")
                          countries.Add("AR", "Argentina")
                          countries.Add("AM", "Armenia")
                          countries.Add("AW", "Aruba")
                          countries.Add("AU", "Australia")
                          countries.Add("AT", "Austria")
                          countries.Add("AZ", "Azerbaijan")
                          countries.Add("BS", "Bahamas")
                          countries.Add("BH", "Bahrain")
                          countries.Add("BD", "Bangladesh")
                          countries.Add("BB", "Barbados")
                          countries.Add("BY", "Belarus")
                          countries.Add("BE", "Belgium")
                          countries.Add("BZ", "Belize")
                          countries.Add("BJ", "Benin")
                          countries.Add("BM", "Bermuda")
                          countries.Add("BT", "Bhutan")
                          countries.Add("BO", "Bolivia")
                          countries.Add("BA", "Bosnia and Herzegovina")
                          countries.Add("BW", "Botswana")
                          countries.Add("BR", "Brazil")
                          countries.Add("BN", "Brunei Darussalam")
                          countries.Add("BG", "Bulgaria")
                          countries.Add("BF", "Burkina Faso")
                          countries.Add("BI", "Burundi")
                          countries.Add("CV", "Cabo Verde")
                          countries.Add("KH", "Cambodia")
                          countries.Add("CM", "Cameroon")
                          countries.Add("CA", "Canada")
                          countries.Add("KY", "Cayman Islands")
                          countries.Add("CF", "Central African Republic")
                          countries.Add("TD", "Chad")
                          countries.Add("CL", "Chile")
                          countries.Add("CN", "China")
                          countries.Add("CO", "Colombia")
                          countries.Add("KM", "Comoros")
                          countries.Add("CG", "Congo")
                          countries.Add("CD", "Congo (Democratic Republic)")
                          countries.Add("CR", "Costa Rica")
                          countries.Add("CI", "Côte d'Ivoire")
                          countries.Add("HR", "Croatia")
                          countries.Add("CU", "Cuba")
                          countries.Add("CY", "Cyprus")
                          countries.Add("CZ", "Czech Republic")
                          countries.Add("DK", "Denmark")
                          countries.Add("DJ", "Djibouti")
                          countries.Add("DM", "Dominica")
                          countries.Add("DO", "Dominican Republic")
                          countries.Add("EC", "Ecuador")
                          countries.Add("EG", "Egypt")
                          countries.Add("SV", "El Salvador")
                          countries.Add("GQ", "Equatorial Guinea")
                          countries.Add("ER", "Eritrea")
                          countries.Add("EE", "Estonia")
                          countries.Add("ET", "Ethiopia")
                          countries.Add("FJ", "Fiji")
                          countries.Add("FI", "Finland")
                          countries.Add("FR", "France")
                          countries.Add("GA", "Gabon")
                          countries.Add("GM", "Gambia")
                          countries.Add("GE", "Georgia")
                          countries.Add("DE", "Germany")
                          countries.Add("GH", "Ghana")
                          countries.Add("GR", "Greece")
                          countries.Add("GD", "Grenada")
                          countries.Add("GT", "Guatemala")
                          countries.Add("GN", "Guinea")
                          countries.Add("GW", "Guinea-Bissau")
                          countries.Add("GY", "Guyana")
                          countries.Add("HT", "Haiti")
                          countries.Add("HN", "Honduras")
                          countries.Add("HK", "Hong Kong")
                          countries.Add("HU", "Hungary")
                          countries.Add("IS", "Iceland")
                          countries.Add("IN", "India")
                          countries.Add("ID", "Indonesia")
                          countries.Add("IR", "Iran")
                          countries.Add("IQ", "Iraq")
                          countries.Add("IE", "Ireland")
                          countries.Add("IL", "Israel")
                          countries.Add("IT", "Italy")
                          countries.Add("JM", "Jamaica")
                          countries.Add("JP", "Japan")
                          countries.Add("JO", "Jordan")
                          countries.Add("KZ", "Kazakhstan")
                          countries.Add("KE", "Kenya")
                          countries.Add("KI", "Kiribati")
                          countries.Add("KR", "Korea (South)")
                          countries.Add("KW", "Kuwait")
                          countries.Add("KG", "Kyrgyzstan")
                          countries.Add("LA", "Lao")
                          countries.Add("LV", "Latvia")
                          countries.Add("LB", "Lebanon")
                          countries.Add("LS", "Lesotho")
                          countries.Add("LR", "Liberia")
                          countries.Add("LY", "Libya")
                          countries.Add("LI", "Liechtenstein")
                          countries.Add("LT", "Lithuania")
                          countries.Add("LU", "Luxembourg")
                          countries.Add("MO", "Macau")
                          countries.Add("MG", "Madagascar")
                          countries.Add("MW", "Malawi")
                          countries.Add("MY", "Malaysia")
                          countries.Add("MV", "Maldives")
                          countries.Add("ML", "Mali")
                          countries.Add("MT", "Malta")
                          countries.Add("MH", "Marshall Islands")
                          countries.Add("MR", "Mauritania")
                          countries.Add("MU", "Mauritius")
                          countries.Add("MX", "Mexico")
                          countries.Add("FM", "Micronesia")
                          countries.Add("MD", "Moldova")
                          countries.Add("MC", "Monaco")
                          countries.Add("MN", "Mongolia")
                          countries.Add("ME", "Montenegro")
                          countries.Add("MA", "Morocco")
                          countries.Add("MZ", "Mozambique")
                          countries.Add("MM", "Myanmar")
                          countries.Add("NA", "Namibia")
                          countries.Add("NR", "Nauru")
                          countries.Add("NP", "Nepal")
                          countries.Add("NL", "Netherlands")
                          countries.Add("NZ", "New Zealand")
                          countries.Add("NI", "Nicaragua")
                          countries.Add("NE", "Niger")
                          countries.Add("NG", "Nigeria")
                          countries.Add("NO", "Norway")
                          countries.Add("OM", "Oman")
                          countries.Add("PK", "Pakistan")
                          countries.Add("PW", "Palau")
                          countries.Add("PS", "Palestine")
                          countries.Add("PA", "Panama")
                          countries.Add("PG", "Papua New Guinea")
                          countries.Add("PY", "Paraguay")
                          countries.Add("PE", "Peru")
                          countries.Add("PH", "Philippines")
                          countries.Add("PL", "Poland")
                          countries.Add("PT", "Portugal")
                          countries.Add("QA", "Qatar")
                          countries.Add("RO", "Romania")
                          countries.Add("RU", "Russia")
                          countries.Add("RW", "Rwanda")
                          countries.Add("KN", "Saint Kitts and Nevis")
                          countries.Add("LC", "Saint Lucia")
                          countries.Add("VC", "Saint Vincent and the Grenadines")
                          countries.Add("WS", "Samoa")
                          countries.Add("SM", "San Marino")
                          countries.Add("ST", "Sao Tome and Principe")
                          countries.Add("SA", "Saudi Arabia")
                          countries.Add("SN", "Senegal")
                          countries.Add("RS", "Serbia")
                          countries.Add("SC", "Seychelles")
                          countries.Add("SL", "Sierra Leone")
                          countries.Add("SG", "Singapore")
                          countries.Add("SK", "Slovakia")
                          countries.Add("SI", "Slovenia")
                          countries.Add("SB", "Solomon Islands")
                          countries.Add("SO", "Somalia")
                          countries.Add("ZA", "South Africa")
                          countries.Add("ES", "Spain")
                          countries.Add("LK", "Sri Lanka")
                          countries.Add("SD", "Sudan")
                          countries.Add("SR", "Suriname")
                          countries.Add("SZ", "Eswatini (Swaziland)")
                          countries.Add("SE", "Sweden")
                          countries.Add("CH", "Switzerland")
                          countries.Add("SY", "Syria")
                          countries.Add("TW", "Taiwan")
                          countries.Add("TJ", "Tajikistan")
                          countries.Add("TZ", "Tanzania")
                          countries.Add("TH", "Thailand")
                          countries.Add("TL", "Timor-Leste")
                          countries.Add("TG", "Togo")
                          countries.Add("TO", "Tonga")
                          countries.Add("TT", "Trinidad and Tobago")
                          countries.Add("TN", "Tunisia")
                          countries.Add("TR", "Turkey")
                          countries.Add("TM", "Turkmenistan")
                          countries.Add("TV", "Tuvalu")
                          countries.Add("UG", "Uganda")
                          countries.Add("UA", "Ukraine")
                          countries.Add("AE", "United Arab Emirates")
                          countries.Add("GB", "United Kingdom")
                          countries.Add("US", "United States")
                          countries.Add("UY", "Uruguay")
                          countries.Add("UZ", "Uzbekistan")
                          countries.Add("VU", "Vanuatu")
                          countries.Add("VE", "Venezuela")
                          countries.Add("VN", "Vietnam")
                          countries.Add("YE", "Yemen")
                          countries.Add("ZM", "Zambia")
                          countries.Add("ZW", "Zimbabwe")
                          ' Example: US becomes United States. A code missing from the table, or
                          ' written in another case, is shown as received.
                          If countries.ContainsKey(country) Then
                              lbcountry.Text = countries(country).ToString()
                          Else
                              lbcountry.Text = country
                          End If
                      End Sub)

        Catch ex As Exception
            ' A form closed meanwhile has nothing to give back.
            If Not IsDisposed Then
                ' When a download failed before the Invoke, the spinners stay visible and the
                ' labels keep their cleared or earlier text until a later lookup succeeds.
                Me.Invoke(Sub()
                              ControlBox = True
                              LinkLabel8.Enabled = True
                          End Sub)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Each copy link is enabled only after GetIpInfo has filled its label, and the refresh link
    ''' disables it again.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Clipboard.SetText(lbip.Text)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Clipboard.SetText(lbcity.Text)
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Clipboard.SetText(lbregion.Text)
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Clipboard.SetText(lbcountry.Text)
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Clipboard.SetText(lblocation.Text)
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Clipboard.SetText(lbprovider.Text)
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Clipboard.SetText(lbtimezone.Text)
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        ' Clears every value, shows the spinners, and disables the control box and all copy links,
        ' this one included. GetIpInfo turns them all back on when it succeeds, and the control box
        ' and this link when it fails.
        Dim thread As New Thread(AddressOf Me.GetIpInfo)
        lbip.Text = ""
        lbcity.Text = ""
        lbregion.Text = ""
        lbcountry.Text = ""
        lblocation.Text = ""
        lbprovider.Text = ""
        lbtimezone.Text = ""
        lblocalip.Text = ""
        lbgateway.Text = ""
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = True
        PictureBox4.Visible = True
        PictureBox5.Visible = True
        PictureBox6.Visible = True
        PictureBox7.Visible = True
        PictureBox9.Visible = True
        PictureBox10.Visible = True
        ' The flag is cleared along with the text, so nothing from the previous lookup stays
        ' visible while the new one runs.
        PictureBox8.Image = Nothing
        LinkLabel1.Enabled = False
        LinkLabel2.Enabled = False
        LinkLabel3.Enabled = False
        LinkLabel4.Enabled = False
        LinkLabel5.Enabled = False
        LinkLabel6.Enabled = False
        LinkLabel7.Enabled = False
        LinkLabel8.Enabled = False
        LinkLabel11.Enabled = False
        LinkLabel12.Enabled = False
        ControlBox = False
        ' Foreground, unlike the lookup started at load, so the process stays alive until this
        ' lookup finishes, even if the window has closed.
        thread.IsBackground = False
        ' Refreshes cannot overlap, because this link stays disabled until GetIpInfo enables it
        ' again.
        thread.Start()

    End Sub

    ''' <summary>
    ''' Opens the web page in the default browser through the shell.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        System.Diagnostics.Process.Start("https://author.example")
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        ' A mailto URI passed to Process.Start opens the default mail program.
        System.Diagnostics.Process.Start("mailto:author@mail.example")
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        Clipboard.SetText(lbgateway.Text)
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        Clipboard.SetText(lblocalip.Text)
    End Sub

    ''' <summary>
    ''' Performs the same action as LinkLabel10.
    ''' </summary>
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("mailto:author@mail.example")
    End Sub

    ''' <summary>
    ''' The label holds the full country name after a successful lookup, or the raw code otherwise.
    ''' Blank or whitespace-only text does nothing.
    ''' </summary>
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Dim searchText As String = lbcountry.Text
        If searchText.Trim() = "" Then
            Return
        End If
        ' Escaping keeps spaces, accents and apostrophes, as in Côte d'Ivoire, inside the query
        ' value of the web search.
        Dim searchUrl As String = $"https://www.google.com/search?q={Uri.EscapeDataString(searchText)}" ' Menyusun URL pencarian Google
        System.Diagnostics.Process.Start(searchUrl)
    End Sub

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        ' Opens the same download the update prompt offers. This link becomes visible only after
        ' the user declines that prompt.
        System.Diagnostics.Process.Start("https://author.example/spi_update.exe")
    End Sub

    ''' <summary>
    ''' Opens the listing page in the default browser.
    ''' </summary>
    Private Sub softpedia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles softpedia.Click
        System.Diagnostics.Process.Start("https://www.softpedia.com/get/Network-Tools/IP-Tools/ShowPublic-IP.shtml")
    End Sub

    ''' <summary>
    ''' Swaps to the alternate resource image while the pointer is over the picture. MouseLeave
    ''' restores the first one.
    ''' </summary>
    Private Sub softpedia_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles softpedia.MouseEnter
        softpedia.Image = My.Resources.softpedia1
    End Sub

    Private Sub softpedia_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles softpedia.MouseLeave
        softpedia.Image = My.Resources.softpedia
    End Sub

    ''' <summary>
    ''' TopMost follows the check box, keeping the window above other windows while it is checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub

End Class
