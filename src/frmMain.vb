''' <summary>
''' A form that sets up a Windows hosted Wi-Fi network and one adapter's IP and DNS addresses by
''' running netsh and showing what it prints. Load fills the adapter list, restores every control
''' from My.Settings, then may minimize and start the network. SaveSettings copies the controls
''' back, and each action handler calls it first and then builds its netsh command lines from
''' My.Settings rather than from the controls, so the two must stay in step. Closing the form saves
''' as well.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The list must be filled before the saved adapter name is assigned to SelectedItem below,
        ' so that the name can match one of these items.
        For Each connection In System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            cmbConnections.Items.Add(connection.Name)
        Next
        txtSSID.Text = My.Settings.SSID
        txtPassword.Text = My.Settings.Password
        cmbConnections.SelectedItem = My.Settings.ConnectionName
        rbDHCP.Checked = My.Settings.IPDHCP
        rbManual.Checked = My.Settings.IPMANCONF
        txtIP.Text = My.Settings.IP
        txtSubnetM.Text = My.Settings.SubnetM
        txtDefaultG.Text = My.Settings.DefaultG
        txtDNS1.Text = My.Settings.DNS1Address
        txtDNS2.Text = My.Settings.DNS2Address
        chkAutoStart.Checked = My.Settings.AutoStartCon
        chkAutoMinimize.Checked = My.Settings.AutoMinimize
        If My.Settings.AutoMinimize Then Me.WindowState = FormWindowState.Minimized
        ' Called directly, so the network starts with the values just restored, and the start
        ' output lands in txtOutput.
        If My.Settings.AutoStartCon Then btnStart_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Values are stored even when no button was pressed, so the next Load sees what was last
    ''' typed.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        SaveSettings()
    End Sub

    Private Sub SaveSettings()
        My.Settings.SSID = txtSSID.Text
        My.Settings.Password = txtPassword.Text
        ' Text is read rather than SelectedItem, so a name typed into the box is kept too.
        My.Settings.ConnectionName = cmbConnections.Text
        My.Settings.IPDHCP = rbDHCP.Checked
        My.Settings.IPMANCONF = rbManual.Checked
        My.Settings.IP = txtIP.Text
        My.Settings.SubnetM = txtSubnetM.Text
        My.Settings.DefaultG = txtDefaultG.Text
        My.Settings.DNS1Address = txtDNS1.Text
        My.Settings.DNS2Address = txtDNS2.Text
        My.Settings.AutoStartCon = chkAutoStart.Checked
        My.Settings.AutoMinimize = chkAutoMinimize.Checked
    End Sub

    ''' <summary>
    ''' Runs Windows' network shell with the given arguments and returns what it printed.
    ''' </summary>
    Private Function Netsh(arguments As String) As String
        Dim info As New ProcessStartInfo("netsh", arguments)
        ' Output can only be redirected with shell execution off, and CreateNoWindow keeps a
        ' console from flashing.
        info.UseShellExecute = False
        info.CreateNoWindow = True
        info.RedirectStandardOutput = True
        Using p As Process = Process.Start(info)
            ' Only standard output is read, and the exit code is not examined, so success or
            ' refusal shows only in the returned text.
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        SaveSettings()
        ' Operands evaluate left to right, so mode, SSID and key are set before the start runs.
        ' The start runs even if the set was refused. Quotes keep spaces intact: an SSID of Test
        ' Net becomes ssid="Test Net".
        txtOutput.Text = Netsh("wlan set hostednetwork mode=allow ssid=""" & My.Settings.SSID & """ key=""" & My.Settings.Password & """") &
            Netsh("wlan start hostednetwork")
    End Sub

    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        txtOutput.Text = Netsh("wlan stop hostednetwork")
    End Sub

    Private Sub btnApply_Click(sender As Object, e As EventArgs) Handles btnApply.Click
        SaveSettings()
        ' The leading space is part of the fragment, e.g. ` name="Wi-Fi"`, and it is reused by
        ' every command below.
        Dim name As String = " name=""" & My.Settings.ConnectionName & """"
        If My.Settings.IPDHCP Then
            txtOutput.Text = Netsh("interface ip set address" & name & " source=dhcp")
        Else
            txtOutput.Text = Netsh("interface ip set address" & name & " source=static addr=" & My.Settings.IP & " mask=" & My.Settings.SubnetM &
                                   If(My.Settings.DefaultG = "", "", " gateway=" & My.Settings.DefaultG))
        End If
        ' An empty first DNS sends DNS back to DHCP whatever the address mode. The second server
        ' is used only when the first is set.
        If My.Settings.DNS1Address = "" Then
            txtOutput.Text &= Netsh("interface ip set dns" & name & " source=dhcp")
        Else
            txtOutput.Text &= Netsh("interface ip set dns" & name & " source=static addr=" & My.Settings.DNS1Address)
            ' The set above replaces the list, and index=2 adds this server after it. Each result
            ' is appended to the output.
            If My.Settings.DNS2Address <> "" Then txtOutput.Text &= Netsh("interface ip add dns" & name & " addr=" & My.Settings.DNS2Address & " index=2")
        End If
    End Sub

    Private Sub btnAbout_Click(sender As Object, e As EventArgs) Handles btnAbout.Click
        About.ShowDialog()
    End Sub
End Class
