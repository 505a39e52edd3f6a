''' <summary>
''' Drives frmMain as a user does: through its controls, with stubs/netsh on PATH and a fresh NETSH_STATE for each test.
''' </summary>
Public Class MainWindowTests

    Public Sub New()
        ' xUnit creates the class once per test, so each test gets its own empty state directory.
        ' Child netsh processes inherit the variable, so no hosted-network or interface state
        ' carries over between tests.
        Environment.SetEnvironmentVariable("NETSH_STATE", IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName)
    End Sub

    Private Shared Function Open() As frmMain
        Dim form As New frmMain()
        ' Show raises Load, which restores the persisted settings and may auto-start the network.
        form.Show()
        Return form
    End Function

    Private Shared Sub Type(form As Form, name As String, text As String)
        ' Controls looks up direct children by name, so a misspelled name fails here with a null
        ' reference.
        form.Controls(name).Text = text
    End Sub

    Private Shared Sub Click(form As Form, name As String)
        ' PerformClick runs the handler synchronously, so its netsh calls have finished when the
        ' next line runs.
        CType(form.Controls(name), IButtonControl).PerformClick()
    End Sub

    ''' <summary>
    ''' Mirrors the form's helper so a test can query netsh state apart from the form's output box.
    ''' </summary>
    Private Shared Function Netsh(arguments As String) As String
        Dim info As New ProcessStartInfo("netsh", arguments)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Using p As Process = Process.Start(info)
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub AboutButtonOpensAboutAndOkClosesIt()
        Dim form = Open()
        Dim about As Form = Nothing
        ' ShowDialog blocks inside Click, but Application.Idle still fires in the dialog's message
        ' loop. This handler finds the open About form, keeps it for the asserts, and presses
        ' Button1 to close it.
        Dim pressOk As EventHandler = Sub()
                                          Dim opened = Application.OpenForms("About")
                                          If opened IsNot Nothing Then about = opened : Click(about, "Button1")
                                      End Sub
        AddHandler Application.Idle, pressOk
        Click(form, "btnAbout")
        ' Removed so the handler cannot fire in later tests.
        RemoveHandler Application.Idle, pressOk
        Assert.NotNull(CType(about.Controls("PictureBox1"), PictureBox).Image)
        ' A form closed after ShowDialog is hidden, not disposed, so its controls can still be
        ' inspected.
        Assert.False(about.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub StartRunsTheHostedNetworkAndStopStopsIt()
        Dim form = Open()
        Type(form, "txtSSID", "Test Net")
        Type(form, "txtPassword", "long enough")
        Click(form, "btnStart")
        Assert.Contains("The hosted network started.", form.Controls("txtOutput").Text)
        ' Exact equality: the stub must report just these two lines.
        Assert.Equal("SSID name: Test Net" & vbLf & "Status: Started" & vbLf, Netsh("wlan show hostednetwork"))
        Click(form, "btnStop")
        Assert.Contains("Status: Not started", Netsh("wlan show hostednetwork"))
        form.Close()
    End Sub

    <Fact>
    Public Sub StartWithAKeyNetshRefusesShowsTheRefusalAndLeavesTheNetworkStopped()
        Dim form = Open()
        Type(form, "txtSSID", "Test Net")
        ' The five-character key is refused by the set step. Its message reaches txtOutput and the
        ' start that follows leaves the network stopped.
        Type(form, "txtPassword", "short")
        Click(form, "btnStart")
        Assert.Contains("couldn't be changed", form.Controls("txtOutput").Text)
        Assert.Contains("Status: Not started", Netsh("wlan show hostednetwork"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ApplySetsAStaticAddressWithGatewayAndTwoDnsServers()
        Dim form = Open()
        Dim connection = CType(form.Controls("cmbConnections"), ComboBox)
        ' Index 0 picks the first adapter, and the combo's Text is what Apply sends and what the
        ' query below names.
        connection.SelectedIndex = 0
        CType(form.Controls("rbManual"), RadioButton).Checked = True
        Type(form, "txtIP", "10.9.8.7")
        Type(form, "txtSubnetM", "255.255.0.0")
        Type(form, "txtDefaultG", "10.9.0.1")
        Type(form, "txtDNS1", "10.9.0.2")
        Type(form, "txtDNS2", "10.9.0.3")
        Click(form, "btnApply")
        ' Both DNS servers appear in order, the first from the set and the second from the add
        ' with index=2.
        Assert.Equal("Configuration for interface """ & connection.Text & """" & vbLf & "DHCP enabled: No" & vbLf & "IP Address: 10.9.8.7" & vbLf &
                     "Subnet mask: 255.255.0.0" & vbLf & "Default Gateway: 10.9.0.1" & vbLf & "Statically configured DNS servers: 10.9.0.2 10.9.0.3" & vbLf,
                     Netsh("interface ip show config name=""" & connection.Text & """"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ApplyWithDhcpAndNoDnsLeavesBothToDhcp()
        Dim form = Open()
        Dim connection = CType(form.Controls("cmbConnections"), ComboBox)
        connection.SelectedIndex = 0
        CType(form.Controls("rbDHCP"), RadioButton).Checked = True
        ' Settings persist across tests, so DNS1 is cleared explicitly in case an earlier value
        ' was restored.
        Type(form, "txtDNS1", "")
        Click(form, "btnApply")
        Assert.EndsWith("DHCP enabled: Yes" & vbLf & "DNS servers configured through DHCP" & vbLf, Netsh("interface ip show config name=""" & connection.Text & """"))
        form.Close()
    End Sub

    <Fact>
    Public Sub StartOptionsStartTheNetworkAndMinimizeOnTheNextStart()
        Dim form = Open()
        Type(form, "txtSSID", "Test Net")
        Type(form, "txtPassword", "long enough")
        CType(form.Controls("chkAutoStart"), CheckBox).Checked = True
        CType(form.Controls("chkAutoMinimize"), CheckBox).Checked = True
        ' Close saves both checkboxes, and the next form's Load reads them.
        form.Close()
        form = New frmMain()
        Dim stateOnLoad As FormWindowState
        ' This is subscribed after the form's own Load handler, so it records the WindowState that
        ' handler set.
        AddHandler form.Load, Sub() stateOnLoad = form.WindowState
        form.Show()
        Try
            Assert.Equal(FormWindowState.Minimized, stateOnLoad)
            Assert.Contains("Status: Started", Netsh("wlan show hostednetwork"))
        Finally
            ' Cleared before Close so the saved settings do not auto-start or minimize forms in
            ' later tests.
            CType(form.Controls("chkAutoStart"), CheckBox).Checked = False
            CType(form.Controls("chkAutoMinimize"), CheckBox).Checked = False
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub WhatWasTypedIsThereOnTheNextStart()
        Dim form = Open()
        Type(form, "txtSSID", "Kept Net")
        CType(form.Controls("cmbConnections"), ComboBox).SelectedIndex = 0
        CType(form.Controls("rbManual"), RadioButton).Checked = True
        Type(form, "txtDNS2", "10.9.0.4")
        Dim connection = form.Controls("cmbConnections").Text
        form.Close()
        ' The second Open restores the controls from what the Close above saved.
        form = Open()
        Assert.Equal("Kept Net", form.Controls("txtSSID").Text)
        Assert.Equal(connection, form.Controls("cmbConnections").Text)
        Assert.True(CType(form.Controls("rbManual"), RadioButton).Checked)
        Assert.Equal("10.9.0.4", form.Controls("txtDNS2").Text)
        form.Close()
    End Sub
End Class
