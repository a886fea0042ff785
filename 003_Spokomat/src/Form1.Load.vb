Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start: the rim and hub types of both data files, the spoke models, the saved settings, the
    ''' donate window and the update check.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both data files are scanned, so the type lists hold built-in and custom types; the "Rim
        ' " or "Hub " prefix is cut off, e.g. section "Rim 622 Disc" is listed as "622 Disc".
        For Each file In {IniFile, IniFileCustom}
            For Each section In IniSections(file)
                If section.StartsWith("Rim ") Then cmbrimtype.Items.Add(section.Substring(4))
                If section.StartsWith("Hub ") Then cmbhubvrhr.Items.Add(section.Substring(4))
            Next
        Next
        ' Spoke models come only from IniFile, and each name goes into all four spoke lists.
        For Each entry In IniSection(IniFile, "Spokes")
            Spokes(entry.Key) = ParseSpoke(entry.Value)
            ComboBox1.Items.Add(entry.Key)
            ComboBox2.Items.Add(entry.Key)
            cmbleftspokemodelpitch.Items.Add(entry.Key)
            cmbrightspokemodelpitch.Items.Add(entry.Key)
        Next

        ' Settings are stored as 1 or 0, so each menu check is the result of comparing with 1.
        AdvancedModeToolStripMenuItem.Checked = My.Settings.Advanced = 1
        If My.Settings.Advanced = 1 Then Advanced()
        AutomatischeUpdatesToolStripMenuItem.Checked = My.Settings.AutoUpdate = 1
        PopupInstallerToolStripMenuItem.Checked = My.Settings.AutoInstallPopup = 1
        If My.Settings.English = 1 Then
            Langen()
        Else
            Langde()
        End If
        If My.Settings.Advanced <> 1 Then basic()
        laceleftbuffer = 99
        lacerightbuffer = 99
        ' Captured only after mode and language are applied, so it holds the starting state of the
        ' form.
        startsetup = SetupValues()

        If My.Settings.Donate = 1 Then Form3.Show()
        If My.Settings.AutoUpdate = 1 Then
            Web_Update.Main()
            ' The popup appears only if the check found an update and the popup setting is on.
            If Updatecheck = "yes" And My.Settings.AutoInstallPopup = 1 Then
                Dialog3.Show(Me)
                Dialog3.lblversioninfo.Text = Versioninfo
            End If
        End If
    End Sub

    ''' <summary>Fills cmbrimmodel with the rims of one type and Rims with their records.</summary>
    Private Sub GetRims(ByVal type As String, ByVal file As String)
        ' Rebuilds the section name the load step cut down, e.g. type "622" reads section "Rim
        ' 622".
        GetModels(Rims, AddressOf ParseRim, cmbrimmodel, "Rim " & type, file)
    End Sub

    Private Sub GetRimsCustom(ByVal type As String, ByVal file As String)
        GetModels(RimsCustom, AddressOf ParseRim, cmbrimmodel, "Rim " & type, file)
    End Sub

    ''' <summary>Fills cmbhubmodel with the hubs of one type and Hubs with their records.</summary>
    Private Sub GetHubs(ByVal type As String, ByVal file As String)
        GetModels(Hubs, AddressOf ParseHub, cmbhubmodel, "Hub " & type, file)
    End Sub

    Private Sub GetHubsCustom(ByVal type As String, ByVal file As String)
        GetModels(HubsCustom, AddressOf ParseHub, cmbhubmodel, "Hub " & type, file)
    End Sub

    ''' <summary>
    ''' Items are only appended; the type handlers clear the list first. Each entry adds a parsed
    ''' record under its key and the key itself to the list.
    ''' </summary>
    Private Sub GetModels(Of T)(ByVal lookup As Lookup(Of T), ByVal parse As Func(Of String, T), ByVal models As ComboBox, ByVal section As String, ByVal file As String)
        For Each entry In IniSection(file, section)
            lookup(entry.Key) = parse(entry.Value)
            models.Items.Add(entry.Key)
        Next
    End Sub
End Class
