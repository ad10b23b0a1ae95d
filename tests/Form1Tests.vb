Imports System.Net
Imports System.Net.NetworkInformation
Imports ShowPublic_IP

''' <summary>
''' Each job of Form1, driven on the UI thread with the stand-ins of stubs/run answering. Every test
''' starts from the table row and version file written here, in the stand-ins' copy of their data.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Read once, when the type is initialized. If SPI_STUB_DATA is unset, Path.Combine on the next
    ''' line gets Nothing and throws, so every test in the class fails.
    ''' </summary>
    Private Shared ReadOnly Data As String = Environment.GetEnvironmentVariable("SPI_STUB_DATA")
    Private Shared ReadOnly VersionFile As String = Path.Combine(Data, "ftp", "SoftwareUpdate", "SPI", "version.txt")
    ''' <summary>
    ''' The fields are city, region, country code, location, provider and time zone. The form shows
    ''' the code US as "United States", as the first test's expected array shows.
    ''' </summary>
    Private ReadOnly Row As String() = {"Springfield", "Oregon", "US", "44.0462,-123.0220", "AS64501 Test Net", "America/Los_Angeles"}
    Private form As Form1

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from this row and a "13.0"
    ''' version file, even when an earlier test rewrote or deleted them.
    ''' </summary>
    Public Sub New()
        StandInAnswers(Row)
        File.WriteAllText(VersionFile, "13.0" & vbLf)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form was created on the UI thread, so it is disposed there as well.
        If form IsNot Nothing Then OnUi(Sub() form.Dispose())
    End Sub

    ''' <summary>The stand-in's row for 127.0.0.1; no fields at all leave it without one.</summary>
    Private Shared Sub StandInAnswers(ParamArray fields As String())
        File.WriteAllText(Path.Combine(Data, "ipinfo.tsv"), If(fields.Length = 0, "", "127.0.0.0/8" & vbTab & String.Join(vbTab, fields) & vbLf))
    End Sub

    Private Function Values() As String()
        ' All seven labels are read in one UI call, so they form one snapshot. Their order matches
        ' the expected arrays in the tests.
        Return OnUi(Function() {form.lbip.Text, form.lbcity.Text, form.lbregion.Text, form.lbcountry.Text, form.lblocation.Text, form.lbprovider.Text, form.lbtimezone.Text})
    End Function

    <Fact>
    Public Sub StartFillsTheLabelsFlagAndLinks()
        form = OpenForm()
        Assert.Equal({"127.0.0.1", "Springfield", "Oregon", "United States", "44.0462,-123.0220", "AS64501 Test Net", "America/Los_Angeles"}, Values())
        OnUi(Sub()
                 Assert.NotNull(form.PictureBox8.Image)
                 ' PictureBox8 is left out because it holds the flag image checked just above, not
                 ' a spinner.
                 Assert.All({form.PictureBox1, form.PictureBox2, form.PictureBox3, form.PictureBox4, form.PictureBox5, form.PictureBox6, form.PictureBox7, form.PictureBox9, form.PictureBox10}, Sub(spinner) Assert.False(spinner.Visible))
                 Assert.All({form.LinkLabel1, form.LinkLabel2, form.LinkLabel3, form.LinkLabel4, form.LinkLabel5, form.LinkLabel6, form.LinkLabel7, form.LinkLabel8, form.LinkLabel11, form.LinkLabel12}, Sub(link) Assert.True(link.Enabled))
                 Assert.True(form.ControlBox)
             End Sub)
    End Sub

    <Fact>
    Public Sub UnlistedCountryCodeIsShownAsReceived()
        ' GL has a flag but no name in Form1's list; XX has neither, so the flag download fails.
        For Each code In {"GL", "XX"}
            StandInAnswers("Nowhere", "None", code, "0,0", "AS64502", "UTC")
            form = OpenForm()
            Assert.Equal(code, OnUi(Function() form.lbcountry.Text))
            ' Each pass assigns a new form to the field, so the previous form is disposed first.
            OnUi(Sub() form.Dispose())
        Next
    End Sub

    <Fact>
    Public Sub NetworkCheckPingsTheSettingsHost()
        form = OpenForm()
        Assert.True(OnUi(Function() form.CheckInternetConnection()))
        ' Names under the .invalid domain never resolve, so the ping must fail.
        Environment.SetEnvironmentVariable("SPI_PING_HOST", "no-such-host.invalid")
        Try
            Assert.False(OnUi(Function() form.CheckInternetConnection()))
        Finally
            ' The host is restored so that later tests ping an address that answers.
            Environment.SetEnvironmentVariable("SPI_PING_HOST", "127.0.0.1")
        End Try
    End Sub

    <Fact>
    Public Sub LocalIpAndGatewayAreThisHosts()
        form = OpenForm()
        ' Both expectations come from this machine's own interfaces, not from stub data.
        Dim properties = NetworkInterface.GetAllNetworkInterfaces().Select(Function(nic) nic.GetIPProperties())
        Dim addresses = properties.SelectMany(Function(p) p.UnicastAddresses).Select(Function(a) a.Address.ToString())
        Dim gateways = properties.SelectMany(Function(p) p.GatewayAddresses).Select(Function(g) g.Address.ToString())
        Assert.Contains(OnUi(Function() form.lblocalip.Text), addresses)
        Assert.Contains(OnUi(Function() form.lbgateway.Text), gateways)
        ' Without stubs/ on PATH there is no cmd.exe to run.
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        ' getlocalip then fails to query the gateway, and the test expects the label to read
        ' "None". The Finally block gives back the search path that later tests need to find the
        ' stubs.
        Environment.SetEnvironmentVariable("PATH", "/usr/bin:/bin")
        Try
            OnUi(Sub() form.getlocalip())
            Assert.Equal("None", OnUi(Function() form.lbgateway.Text))
        Finally
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try
    End Sub

    <Fact>
    Public Sub EachCopyLinkCopiesItsOwnLabel()
        form = OpenForm()
        Dim pairs = {(form.LinkLabel1, form.lbip), (form.LinkLabel2, form.lbcity), (form.LinkLabel3, form.lbregion),
                     (form.LinkLabel4, form.lbcountry), (form.LinkLabel5, form.lblocation), (form.LinkLabel6, form.lbprovider),
                     (form.LinkLabel7, form.lbtimezone), (form.LinkLabel11, form.lblocalip), (form.LinkLabel12, form.lbgateway)}
        For Each pair In pairs
            Click(pair.Item1)
            ' The clipboard is read on the UI thread, which Ui starts as STA; clipboard access
            ' requires an STA thread.
            Assert.Equal(OnUi(Function() pair.Item2.Text), OnUi(Function() Clipboard.GetText()))
        Next
    End Sub

    <Fact>
    Public Sub RefreshClearsThenShowsWhatTheStandInAnswersNow()
        form = OpenForm()
        ' The new row is written before the click, so the refresh reads it. The code CA should
        ' then show as "Canada".
        StandInAnswers("Shelbyville", "Kentucky", "CA", "38.2120,-85.2236", "AS64503 Other Net", "America/Toronto")
        ' The click and the read run in one UI call, so the labels are checked right after they
        ' are cleared, before the refreshed values are awaited.
        Dim cleared = OnUi(Function()
                               Click(form.LinkLabel8)
                               Return Values().Concat({form.lblocalip.Text, form.lbgateway.Text}).All(Function(text) text = "")
                           End Function)
        Assert.True(cleared)
        ' A hidden spinner marks the end of the lookup, so the labels are final only after this.
        WaitFor(Function() Not form.PictureBox1.Visible)
        Assert.Equal({"127.0.0.1", "Shelbyville", "Kentucky", "Canada", "38.2120,-85.2236", "AS64503 Other Net", "America/Toronto"}, Values())
        ' A refresh that gets no answer gives back the refresh link and the control box.
        StandInAnswers()
        Click(form.LinkLabel8)
        WaitFor(Function() form.LinkLabel8.Enabled)
        Assert.True(OnUi(Function() form.ControlBox))
    End Sub

    <Fact>
    Public Sub UpdateCheckReportsLatestVersion()
        form = OpenForm()
        Assert.Equal("You are using the latest version.", OnUi(Function() form.lbcekupdate.Text))
    End Sub

    <Fact>
    Public Sub UpdateCheckErrorsReplaceTheText()
        ' "13" has a single component. The test expects the label to show the exact message that
        ' New Version gives for that string.
        File.WriteAllText(VersionFile, "13" & vbLf)
        form = OpenForm()
        Assert.Equal(Assert.ThrowsAny(Of ArgumentException)(Function() New Version("13")).Message, OnUi(Function() form.lbcekupdate.Text))
        OnUi(Sub() form.Dispose())

        File.Delete(VersionFile)
        form = OpenForm()
        ' Once the version file is deleted, the label should contain 550, the FTP status for a
        ' file that is unavailable.
        Assert.Contains("550", OnUi(Function() form.lbcekupdate.Text))
    End Sub

    <Fact>
    Public Sub FlagWithBlankCountryOpensNothing()
        StandInAnswers()
        form = OpenForm(lookupFails:=True)
        Assert.Equal("", OnUi(Function() form.lbcountry.Text))
        ' The test passes as long as clicking the flag throws nothing.
        Raise(form.PictureBox8, "OnClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub AlwaysOnTopSetsAndClearsTopMost()
        form = OpenForm()
        OnUi(Sub() form.CheckBox1.Checked = True)
        Assert.True(OnUi(Function() form.TopMost))
        OnUi(Sub() form.CheckBox1.Checked = False)
        Assert.False(OnUi(Function() form.TopMost))
    End Sub

    <Fact>
    Public Sub SoftpediaBadgeSwapsToItsHoverImageAndBack()
        form = OpenForm()
        ' Images are compared by their top-left pixel, not by reference, because the resource
        ' getter and the form need not return the same Bitmap object.
        Dim pixel = Function(image As Image) DirectCast(image, Bitmap).GetPixel(0, 0)
        Raise(form.softpedia, "OnMouseEnter", EventArgs.Empty)
        Assert.Equal(pixel(ShowPublic_IP.My.Resources.softpedia1), OnUi(Function() pixel(form.softpedia.Image)))
        Raise(form.softpedia, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(pixel(ShowPublic_IP.My.Resources.softpedia), OnUi(Function() pixel(form.softpedia.Image)))
    End Sub

    <Fact>
    Public Sub ClosingTheLoadedFormThrowsNothing()
        form = OpenForm()
        ' Any exception raised while the form closes would surface through OnUi and fail the test.
        OnUi(Sub() form.Close())
    End Sub
End Class
