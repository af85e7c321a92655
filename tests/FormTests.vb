<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test gets a new instance of this class, which is disposed afterwards. The tests share the
''' process-wide current directory and the default form instances, so parallel runs are turned off
''' at assembly level.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Every fixture file is written and read in Shift-JIS, so the full-width font names and 図面
    ''' come back unchanged.
    ''' </summary>
    Private Shared ReadOnly SJis As Encoding = Encoding.GetEncoding("Shift-JIS")

    ''' <summary>
    ''' Holds group 0 with layers 0 and 1, group 1 layer 1, and text of types 1, 2 and 0 at cc 0, 4
    ''' and 8. The hcw, hch and hcd rows give types 1 to 3 widths 2/3/4, heights 2/3/4 and spacings
    ''' 0/1/0.5, which the expected coordinates below are worked from.
    ''' </summary>
    Private Const Jwc As String = "hq
hs 100 100
hcw 2 3 4
hch 2 3 4
hcd 0 1 0.5
hcc 1 2 9
lg0
ly0
lc1
 0 0 10 0
ly1
lc2
 0 0 0 10
lg1
ly1
lc3
cn1
cn""$<ＭＳ 明朝>
cc0
ch 10 20 1 0 ""ABC
cn2
cn""$<ＭＳ ゴシック>
cc0
ch 10 20 1 0 ""ABC
ch 30 40 1 0 ""DE
cc4
ch 50 60 1 0 ""図面
cc8
ch 50 60 1 0 ""FGH
cn0
ch 1 2 1 0 ""Z"

    ' Opens the main form as My.Application does, in a new working folder that holds the given
    ' jwc_temp.txt and LLGS.set.
    Private Shared Function Start(Optional jwcText As String = Jwc, Optional setText As String = Nothing) As frmLGChange
        ' A random folder made current means the form's relative names (jwc_temp.txt, LLGS.set,
        ' temp.txt) resolve only to this test's files.
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        ' Passing Nothing leaves no jwc_temp.txt, which is the case that raises the warning and
        ' disables 設定変更.
        If jwcText IsNot Nothing Then File.WriteAllText("jwc_temp.txt", jwcText, SJis)
        If setText IsNot Nothing Then File.WriteAllText("LLGS.set", setText, SJis)
        ' Reading the default instance after the previous one was disposed makes a new form, and
        ' Show runs its Load handling against the files just written.
        Dim f = Global.jw_ChAttr2.My.MyProject.Forms.frmLGChange
        f.Show()
        Return f
    End Function

    ' Hands the next modal window (a message box or dialog) to act, then closes it.
    Private Shared Sub OnModal(act As Action(Of Form))
        ' A WinForms timer still ticks inside a modal window's message loop, so this must be armed
        ' before the call that opens the window.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim m = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                               If m Is Nothing Then Return
                               ' Stopping before act runs means the handler fires once, even if
                               ' act itself pumps messages.
                               t.Stop()
                               act(m)
                               m.Close()
                           End Sub
        t.Start()
    End Sub

    ' Calls readLLGS, the code that ファイル > 開く hands the chosen file name to.
    Private Shared Sub OpenFile(f As frmLGChange, name As String, text As String)
        File.WriteAllText(name, text, SJis)
        ' The method is private, so reflection calls it with the file name directly, skipping the
        ' open dialog.
        GetType(frmLGChange).GetMethod("readLLGS", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {name})
    End Sub

    ' Maps group 0 layer 1 to B/C, colour 1 to 5, type 1 to 3 and type 2's font, checks the given
    ' しない boxes (0 layer, 1 colour, 2 text), presses 設定変更 and returns temp.txt.
    Private Shared Function Convert(ParamArray offBoxes() As Integer) As String
        Dim f = Start()
        f.txtAfterGroup1.Text = "b"
        f.txtAfterLayer1.Text = "c"
        f.cboAfterColor0.SelectedIndex = 4
        f.cboMojishu0.SelectedIndex = 2
        f.cboMojiFont1.Text = "MS UI Gothic"
        Dim boxes = {f.chkChangeLayerOff, f.chkChangeColorOff, f.chkChangeMojiOff}
        For Each i In offBoxes
            boxes(i).Checked = True
        Next
        ' The click writes temp.txt and closes the form, so the result is read from disk.
        f.btnChange.PerformClick()
        Return Output()
    End Function

    Private Shared Function Output() As String
        ' Line endings are normalised so the expected text can be compared with LF only.
        Return File.ReadAllText("temp.txt", SJis).Replace(vbCrLf, vbLf)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first, because disposing a form removes it from OpenForms during the
        ' loop.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub Start_FillsTextTabAndReadsSettings_OrWarnsWithoutData()
        ' A Ver 2.0 file that gives only the before-group, 3. The labels come from jwc_temp.txt,
        ' for example width 3 and spacing 1 from the second values of hcw and hcd.
        Dim f = Start(setText:="Ver 2.0" & vbCrLf & "3" & vbCrLf)
        Assert.Equal("3", f.lblMojiWidth1.Text)
        Assert.Equal("4", f.lblMojiWidth9.Text)
        Assert.Equal("1", f.lblMojiSpace1.Text)
        Assert.Equal(Color.Orchid, f.lblMojiColor2.BackColor)
        Assert.Equal("3", f.cboBeforeGroup.Text)
        Assert.EndsWith("[LLGS.set]", f.Text)
        Assert.True(f.btnChange.Enabled)
        f.Dispose()

        Dim title As String = Nothing
        ' Armed before Start, because the warning appears while the form loads.
        OnModal(Sub(m) title = m.Text)
        f = Start(Nothing)
        Assert.Equal("注意", title)
        Assert.False(f.btnChange.Enabled)
    End Sub

    <Fact>
    Public Sub LayerTab_MapsPerGroupNormalisesHexAndResets()
        Dim f = Start()
        ' Each before-group keeps its own mapping. Lowercase hex is upper-cased, and a non-hex
        ' entry like "z" becomes "0".
        f.cboBeforeGroup.SelectedIndex = 3
        f.txtAfterGroup5.Text = "a"
        f.txtAfterLayer5.Text = "z"
        Assert.Equal("A", f.txtAfterGroup5.Text)
        Assert.Equal("0", f.txtAfterLayer5.Text)
        f.cboBeforeGroup.SelectedIndex = 0
        Assert.Equal("0", f.txtAfterGroup5.Text)
        f.cboBeforeGroup.SelectedIndex = 3
        Assert.Equal("A", f.txtAfterGroup5.Text)

        ' Reset returns the combo to group 0 and restores identity mappings, so group 3 layer 5
        ' shows 3 and 5 again.
        f.btnResetLayer.PerformClick()
        Assert.Equal("0", f.cboBeforeGroup.Text)
        f.cboBeforeGroup.SelectedIndex = 3
        Assert.Equal("3", f.txtAfterGroup5.Text)
        Assert.Equal("5", f.txtAfterLayer5.Text)
    End Sub

    <Fact>
    Public Sub ColourTab_ComboTakesChosenColourAndResets()
        Dim f = Start()
        f.TabControl1.SelectedIndex = 1
        ' The combo shows index + 1, so index 7 is colour 8, shown in red.
        f.cboAfterColor0.SelectedIndex = 7
        Assert.Equal("8", f.cboAfterColor0.Text)
        Assert.Equal(Color.Red, f.cboAfterColor0.BackColor)
        f.btnResetColor.PerformClick()
        Assert.Equal("1", f.cboAfterColor0.Text)
        Assert.Equal(Color.Cyan, f.cboAfterColor0.BackColor)
    End Sub

    <Fact>
    Public Sub TextTab_ResetReloadsFromJwcTemp()
        Dim f = Start()
        f.TabControl1.SelectedIndex = 2
        f.cboMojishu1.SelectedIndex = 4
        f.cboMojiFont1.Text = "MS UI Gothic"
        ' The file is replaced after loading, so the 5 can only appear if reset rereads it.
        File.WriteAllText("jwc_temp.txt", "hcw 5" & vbCrLf & "hcc 1" & vbCrLf, SJis)
        f.btnResetMoji.PerformClick()
        Assert.Equal("2", f.cboMojishu1.Text)
        Assert.Equal("", f.cboMojiFont1.Text)
        Assert.Equal("5", f.lblMojiWidth0.Text)
    End Sub

    <Fact>
    Public Sub Change_FirstRunWritesLLGSAndTempThenCloses()
        Dim f = Start()
        f.txtAfterGroup1.Text = "b"
        ' The first run has no LLGS.set, yet one is written; a second Start reads it back with the
        ' B mapping.
        f.btnChange.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.StartsWith("hd" & vbLf, Output())
        Dim g = Start(setText:=File.ReadAllText("LLGS.set", SJis))
        Assert.Equal("B", g.txtAfterGroup1.Text)
    End Sub

    <Fact>
    Public Sub Change_ChainFollowsMappingsAndEachOffBoxSkipsItsStep()
        ' Traced for type 1 → 3: the height grows 2→4, so y moves by half of 2, giving 20→21. The
        ' x value 10→13.75 matches half the growth of 3×(width+spacing), from 3×2 to 3×4.5. In
        ' group 0 only ly1 is rewritten, to lgb/lyc. Type 0 text also gains the new type-2 font
        ' line.
        Assert.Equal("hd
hs 100 100
hcw 2 3 4
hch 2 3 4
hcd 0 1 0.5
hcc 1 2 9
lg0
ly0
lc5
 0 0 10 0
lgb
lyc
lc2
 0 0 0 10
lg1
ly1
lc3
cn3
cn""$<ＭＳ 明朝>
cc0
ch 13.75 21 1 0 ""ABC
cn2
cn""$<MS UI Gothic>
cc0
ch 10 20 1 0 ""ABC
ch 30 40 1 0 ""DE
cc4
ch 50 60 1 0 ""図面
cc8
ch 50 60 1 0 ""FGH
cn0
cn""$<MS UI Gothic>
ch 1 2 1 0 ""Z
", Convert())

        ' Each off box leaves only its own step's text as in Jwc. With all three checked, only the
        ' header hq becomes hd.
        Dim out = Convert(0)
        Assert.Contains("lg0" & vbLf & "ly0" & vbLf & "lc5" & vbLf & " 0 0 10 0" & vbLf & "ly1" & vbLf, out)
        out = Convert(1)
        Assert.Contains("lg0" & vbLf & "ly0" & vbLf & "lc1" & vbLf, out)
        Assert.Contains("lgb" & vbLf, out)
        out = Convert(2)
        Assert.Contains("lc5" & vbLf, out)
        Assert.Contains("cn1" & vbLf & "cn""$<ＭＳ 明朝>" & vbLf & "cc0" & vbLf & "ch 10 20 ", out)
        Assert.Contains("cn""$<ＭＳ ゴシック>", out)
        Assert.Equal("hd" & Jwc.Replace(vbCrLf, vbLf).Substring(2) & vbLf, Convert(0, 1, 2))
    End Sub

    <Fact>
    Public Sub ChangeMoji_ShiftsEachLineByHalfTheSizeDifferenceForItsReferencePoint()
        Dim f = Start()
        ' Type 2 becomes 3: y moves by 0.5, half of the height growth 3→4. The x shift is 0.75 for
        ' ABC (3×4 → 3×4.5) and 0.5 for DE. Lines at cc0 move up, cc8 down and cc4 not at all.
        f.cboMojishu1.SelectedIndex = 2
        f.btnChange.PerformClick()
        Assert.Equal({"ch 10 20 1 0 ""ABC", "ch 10.75 20.5 1 0 ""ABC", "ch 30.5 40.5 1 0 ""DE",
                      "ch 50 60 1 0 ""図面", "ch 49.25 59.5 1 0 ""FGH", "ch 1 2 1 0 ""Z"},
                     Output().Split(vbLf).Where(Function(l) l.StartsWith("ch ")))
    End Sub

    <Fact>
    Public Sub Open_ReadsVer2AndOlderFormatWithDefaultsForWhatItLacks()
        Dim f = Start()
        ' The Ver 2.0 rows are "group,layer," per layer row, here row 0 → A/7 and row 1 → B/C.
        OpenFile(f, "a.set", "Ver 2.0" & vbCrLf & "2" & vbCrLf & "a,7," & vbCrLf & "b,c," & vbCrLf)
        Assert.Equal("2", f.cboBeforeGroup.Text)
        Assert.Equal("A", f.txtAfterGroup0.Text)
        Assert.Equal("C", f.txtAfterLayer1.Text)
        Assert.EndsWith("[a.set]", f.Text)

        ' Set before loading the older headerless file to show that its defaults overwrite earlier
        ' edits: colour 3 goes back to 4.
        f.cboAfterColor3.SelectedIndex = 0
        OpenFile(f, "old.set", "3" & vbCrLf & "5" & vbCrLf & "6" & vbCrLf)
        Assert.Equal("3", f.cboBeforeGroup.Text)
        Assert.Equal("6", f.txtAfterGroup1.Text)
        Assert.Equal("3", f.txtAfterGroup2.Text)
        Assert.Equal("F", f.txtAfterLayerF.Text)
        Assert.Equal("4", f.cboAfterColor3.Text)
        Assert.Equal("10", f.cboMojishu9.Text)
    End Sub

    <Fact>
    Public Sub Save_WritesFileThatReadsBackShowsNoticeAndWithoutNameGoesToSaveAs()
        Dim dialog As Form = Nothing
        Dim f = Start()
        ' With no LLGS.set there is no file name, so Save opens a dialog. Closing it unanswered
        ' leaves nothing written.
        OnModal(Sub(m) dialog = m)
        f.mnuFileSave.PerformClick()
        Assert.NotNull(dialog)
        Assert.False(File.Exists("LLGS.set"))
        f.Dispose()

        f = Start(setText:="Ver 2.0" & vbCrLf & "0" & vbCrLf)
        f.cboBeforeGroup.SelectedIndex = 4
        f.txtAfterLayer2.Text = "9"
        ' Index 6 shows colour 7, and index 0 shows type 1. The reload below expects exactly these
        ' shown values.
        f.cboAfterColor1.SelectedIndex = 6
        f.cboMojishu2.SelectedIndex = 0
        f.cboMojiFont3.Text = "MS UI Gothic"
        f.chkChangeColorOff.Checked = True
        f.mnuFileSave.PerformClick()
        ' After saving, a notice shows, with Timer1 running on a 5000 ms interval.
        Assert.True(f.lblSaved.Visible)
        Assert.True(f.Timer1.Enabled)
        Assert.Equal(5000, f.Timer1.Interval)
        f.Dispose()

        Dim g = Start(setText:=File.ReadAllText("LLGS.set", SJis))
        Assert.Equal("4", g.cboBeforeGroup.Text)
        Assert.Equal("9", g.txtAfterLayer2.Text)
        Assert.Equal("7", g.cboAfterColor1.Text)
        Assert.Equal("1", g.cboMojishu2.Text)
        Assert.Equal("MS UI Gothic", g.cboMojiFont3.Text)
        Assert.True(g.chkChangeColorOff.Checked)
        Assert.False(g.chkChangeLayerOff.Checked)
    End Sub

    <Fact>
    Public Sub Exit_ClosesWithoutConverting()
        Dim f = Start()
        f.mnuFileExit.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.False(File.Exists("temp.txt"))
    End Sub

    <Fact>
    Public Sub LayerList_ListsChangedMappingsAndFollowsEdits()
        Dim f = Start()
        f.cboBeforeGroup.SelectedIndex = 2
        ' Only mappings that differ from identity get a row: group 2 layer 4 → 2/8.
        f.txtAfterLayer4.Text = "8"
        f.mnuViewLayer.PerformClick()
        Dim list = Global.jw_ChAttr2.My.MyProject.Forms.frmLayerList
        Dim firstRow = Function() list.lvLayer.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text)
        Assert.True(list.Visible)
        Assert.Equal({"2", "4", "2", "8"}, firstRow())
        Assert.Equal(1, list.lvLayer.Items.Count)
        f.txtAfterGroup4.Text = "e"
        f.txtAfterLayer4.Text = "4"
        Assert.Equal({"2", "4", "E", "4"}, firstRow())
        ' Setting the group back to 2 makes the row identity again, so the list empties.
        f.txtAfterGroup4.Text = "2"
        Assert.Equal(0, list.lvLayer.Items.Count)
    End Sub

    <Fact>
    Public Sub Opacity_OfferedOnlyWithAllOffBoxesAndTakesOneToHundred()
        Dim f = Start()
        f.chkChangeLayerOff.Checked = True
        f.chkChangeColorOff.Checked = True
        Assert.False(f.mnuViewTouka.Available)
        f.chkChangeMojiOff.Checked = True
        Assert.True(f.mnuViewTouka.Available)
        f.mnuViewTouka.PerformClick()
        Assert.True(f.txtTouka.Visible)

        ' Focus moving away triggers the check: "50" gives 0.5 opacity, while "0" and "x" fall
        ' outside 1–100 and reset the box to 100.
        For Each c In {"50", "0", "x"}
            f.txtTouka.Focus()
            f.txtTouka.Text = c
            f.btnChange.Focus()
            Assert.Equal(If(c = "50", 0.5, 1.0), f.Opacity, 2)
        Next
        Assert.Equal("100", f.txtTouka.Text)

        f.chkChangeLayerOff.Checked = False
        Assert.False(f.mnuViewTouka.Available)
        Assert.False(f.txtTouka.Visible)
    End Sub

    <Fact>
    Public Sub Version_ShowsProductVersion()
        Dim shown As String = Nothing
        Dim f = Start()
        ' Opened modally from the menu, so the label is read from within the timer before the
        ' dialog is closed.
        OnModal(Sub(m) shown = CType(m, frmVersion).lblVersion.Text)
        f.mnuHelpVersion.PerformClick()
        Assert.Matches("^Version [0-9.]+$", shown)
    End Sub
End Class
