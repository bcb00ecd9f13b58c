Imports Tool = PES_2016_Selector_Tool

''' <summary>
''' The Settings window (Form2): the settings.dat record, the exe patch and the saved choices.
''' </summary>
Public Class SettingsWindowTests
    Inherits Ui

    ''' <summary>
    ''' The exe size that gets patched; a file one byte shorter gets no patch.
    ''' </summary>
    Private Const Supported As Long = 42373120
    Private ReadOnly settingsDat As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Konami", "Pro Evolution Soccer 2016", "settings.dat")

    Public Sub New()
        Directory.CreateDirectory(Path.GetDirectoryName(settingsDat))
        File.WriteAllBytes(settingsDat, Enumerable.Repeat(CByte(&HEE), 40).ToArray())
    End Sub

    ''' <summary>
    ''' Each row gives the network switch, the quality box's text, the resolution index and the
    ''' first 25 bytes Save must write, in decimal as String.Join prints them.
    ''' </summary>
    <Theory>
    <InlineData(False, "Medium", 2, "87 69 67 70 103 0 0 0 1 0 0 0 0 4 0 0 0 3 0 0 1 0 0 0 1")>
    <InlineData(True, "High", 7, "87 69 67 70 103 0 0 0 33 0 0 0 86 5 0 0 0 3 0 0 1 0 0 0 2")>
    <InlineData(True, "Low", 0, "87 69 67 70 103 0 0 0 33 0 0 0 128 2 0 0 224 1 0 0 1 0 0 0 0")>
    Public Sub SaveWritesTheRecordForNetworkQualityAndResolution(ByVal networkOn As Boolean, ByVal quality As String, ByVal resolution As Integer, ByVal record As String)
        Dim settings As Tool.Form2 = Forms.Form2
        settings.Show()
        If networkOn Then settings.RbtNetOn.Checked = True Else settings.RbtNetOff.Checked = True
        ' Single throws unless exactly one CheckBoxX in GroupPanel2 carries that text.
        settings.GroupPanel2.Controls.OfType(Of DevComponents.DotNetBar.Controls.CheckBoxX)().Single(Function(box) box.Text = quality).Checked = True
        Assert.True(settings.CmbRes.Visible)
        settings.CmbRes.SelectedIndex = resolution
        settings.BtnSave.PerformClick()

        Dim written As Byte() = File.ReadAllBytes(settingsDat)
        ' Save overwrites the first 25 bytes in place: the remaining 15 keep &HEE and the length
        ' stays 40.
        Assert.Equal(record, String.Join(" ", written.Take(25)))
        Assert.All(written.Skip(25), Sub(rest) Assert.Equal(&HEE, rest))
        Assert.Equal(40, written.Length)
        ' Form2's Save reports its outcome on Form1's status line.
        Assert.Equal("Success", Forms.Form1.LblStats.Text)
    End Sub

    <Fact>
    Public Sub SaveWithoutQualityNetworkOrResolutionWritesNothingAndClaimsNoSuccess()
        Dim settings As Tool.Form2 = Forms.Form2
        settings.Show()
        settings.RbtNetOn.Checked = True
        settings.CmbRes.SelectedIndex = 1
        settings.BtnSave.PerformClick()
        Assert.True(Shown(Of Tool.FormMsgBox8)())
        Assert.False(Shown(Of Tool.FormMsgBox9)())

        ' Network is now unset, since RbtNetOff was never checked, while quality is set; this
        ' brings FormMsgBox9.
        settings.RbtNetOn.Checked = False
        settings.RbtHigh.Checked = True
        settings.BtnSave.PerformClick()
        Assert.True(Shown(Of Tool.FormMsgBox9)())

        settings.RbtNetOn.Checked = True
        ' Index -1 clears the resolution; after all three attempts the file must still be all
        ' &HEE.
        settings.CmbRes.SelectedIndex = -1
        settings.BtnSave.PerformClick()
        Assert.NotEqual("Success", Forms.Form1.LblStats.Text)
        Assert.All(File.ReadAllBytes(settingsDat), Sub(unchanged) Assert.Equal(&HEE, unchanged))
    End Sub

    <Fact>
    Public Sub SavePatchesOnlyTheSupportedExe()
        ' Both files carry the same pattern and differ only by one byte in size, so only the size
        ' decides.
        Dim supportedExe As String = Exe(Supported)
        Dim otherExe As String = Exe(Supported - 1)
        Dim other As Byte() = File.ReadAllBytes(otherExe)

        Tool.My.Settings.Location = supportedExe
        Tool.My.Settings.Size = CStr(Supported)
        Dim settings As Tool.Form2 = Forms.Form2
        settings.Show()
        Assert.True(settings.CbkSide.Enabled)
        settings.CbkSide.Checked = True
        settings.BtnSave.PerformClick()
        Dim patched As Byte() = File.ReadAllBytes(supportedExe)
        ' At these offsets the pattern holds 144 to 148 and 161 to 163, so matching bytes show the
        ' patch wrote there.
        Assert.Equal(New Byte() {102, 184, 6, 0, 144}, patched.Skip(7203091).Take(5))
        Assert.Equal(New Byte() {15, 148, 192}, patched.Skip(7203108).Take(3))
        Assert.Equal(Supported, patched.LongLength)
        settings.Close()

        Tool.My.Settings.Location = otherExe
        Tool.My.Settings.Size = CStr(Supported - 1)
        settings = Forms.Form2
        settings.Show()
        settings.CbkSide.Checked = True
        settings.CbkFirst.Checked = True
        settings.BtnSave.PerformClick()
        ' Even with both boxes checked, the exe of the other size stays byte for byte as it was.
        Assert.Equal(other, File.ReadAllBytes(otherExe))
    End Sub

    <Fact>
    Public Sub SaveReportsAFileItCouldNotWrite()
        File.Delete(settingsDat)
        Dim settings As Tool.Form2 = Forms.Form2
        settings.Show()
        settings.RbtNetOn.Checked = True
        settings.RbtHigh.Checked = True
        settings.BtnSave.PerformClick()
        Assert.False(File.Exists(settingsDat))
        Assert.Contains("settings.dat", Forms.Form1.LblStats.Text)
        settings.Close()

        ' New Byte(24) {} holds 25 zero bytes, as VB takes the upper bound; a first byte of 87
        ' afterwards shows the record was written although the status line names the missing exe.
        File.WriteAllBytes(settingsDat, New Byte(24) {})
        Dim movedExe As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "PES2016.exe")
        Tool.My.Settings.Location = movedExe
        Tool.My.Settings.Size = CStr(Supported)
        settings = Forms.Form2
        settings.Show()
        settings.RbtNetOn.Checked = True
        settings.RbtHigh.Checked = True
        settings.BtnSave.PerformClick()
        Assert.Equal(87, File.ReadAllBytes(settingsDat)(0))
        Assert.Contains("PES2016.exe", Forms.Form1.LblStats.Text)
    End Sub

    <Fact>
    Public Sub ClosingSavesTheChoicesThatOpeningRestores()
        Dim settings As Tool.Form2 = Forms.Form2
        settings.Show()
        settings.RbtNetOff.Checked = True
        settings.RbtMed.Checked = True
        settings.CmbRes.SelectedIndex = 6
        settings.CbkClose.Checked = True
        settings.CbkUpdate.Checked = False
        settings.Close()

        settings = Forms.Form2
        settings.Show()
        Assert.True(settings.RbtNetOff.Checked)
        Assert.False(settings.RbtNetOn.Checked)
        Assert.True(settings.RbtMed.Checked)
        Assert.Equal(6, settings.CmbRes.SelectedIndex)
        Assert.Equal("1360x768", settings.CmbRes.Text)
        Assert.True(settings.CbkClose.Checked)
        Assert.False(settings.CbkUpdate.Checked)
        ' With the exe location as Ui's reset left it, the prompt text shows and CbkSide stays
        ' disabled.
        Assert.Equal("Select PES2016.exe", settings.TxtSelect.Text)
        Assert.False(settings.CbkSide.Enabled)
    End Sub

    <Fact>
    Public Sub TheRefusedSizeBringsBackThePromptWithAutoSiderOff()
        ' This stored size is refused: the prompt returns and both patch boxes stay disabled,
        ' although a location is set.
        Tool.My.Settings.Location = "Not Support Reloaded Crack!      "
        Tool.My.Settings.Size = "39289136"
        Dim settings As Tool.Form2 = Forms.Form2
        settings.Show()
        Assert.Equal("Select PES2016.exe", settings.TxtSelect.Text)
        Assert.False(settings.CbkSide.Enabled)
        Assert.False(settings.CbkFirst.Enabled)
    End Sub

    ''' <summary>
    ''' A file of the given size, as the game exe would be, filled with a byte pattern.
    ''' </summary>
    Private Shared Function Exe(ByVal size As Long) As String
        Dim file As String = Path.GetTempFileName()
        ' VB takes the upper bound, so the array holds size bytes; CInt holds for sizes up to
        ' Integer.MaxValue.
        Dim content(CInt(size) - 1) As Byte
        For index As Integer = 0 To content.Length - 1
            ' Each byte is its offset Mod 251, so the file is not blank and the unpatched copy can
            ' be compared byte for byte.
            content(index) = CByte(index Mod 251)
        Next
        IO.File.WriteAllBytes(file, content)
        Return file
    End Function
End Class
