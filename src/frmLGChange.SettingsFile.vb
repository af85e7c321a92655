' Loads and saves the form's group, layer, color, text-attribute and font mapping settings as a
' line-based text file, and keeps the per-group mapping tables in step with the hex entry boxes.
' On form load and after File Open, defaults are applied first and readLLGS then overwrites them
' from the file. readLLGS reads either the VERSION2 layout or an older layout with one value per
' line. writeLLGS writes only the VERSION2 layout. The TextChanged handlers normalize each box to
' hex, store it into afterGroup or afterLayer at the row of the selected before-group, and resync
' frmLayerList while it is visible.
Partial Public Class frmLGChange
    Inherits System.Windows.Forms.Form

    Private Sub frmLGChange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.setArrayControl()
        Me.initializeLayer()
        Me.initializeColor()

        Me.initializeFont()
        Me.initializeMojishu()

        Me.setDefaultLayer()
        Me.setDefaultColor()
        ' Without the JWC temp file the change button is disabled and the text defaults are
        ' skipped, but the settings file is still read.
        If My.Computer.FileSystem.FileExists(DEFAULT_JWC_FILE) = False Then
            MessageBox.Show("jwc_temp.txtがないので変更処理は行えません", "注意", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.btnChange.Enabled = False
        Else
            Me.setDefaultMoji()
        End If
        ' This is read last so saved values override the defaults just set. If the settings file
        ' does not exist, readLLGS returns at once and the defaults stay.
        Me.readLLGS(DEFAULT_SETTING_FILE)
    End Sub

    'ファイル操作----
    Private Sub readLLGS(Optional ByVal LLGSFile As String = DEFAULT_SETTING_FILE)
        Dim data As String
        Dim dv As Integer
        Dim enc As System.Text.Encoding = _
            System.Text.Encoding.GetEncoding(DEFAULT_ENCODE)
        Dim vals() As String
        Dim i, j As Integer
        Dim isNewVer As Boolean = False

        ' Dir returns an empty string when the path is not found, so a missing file leaves the
        ' form and its title untouched.
        If Dir(LLGSFile) = "" Then Return
        currentFileName = LLGSFile
        Me.Text = FORM_TITLE & " - [" & currentFileName & "]"
        'ファイルを開く
        Using sr As New System.IO.StreamReader(LLGSFile, enc)

            'エンコーディングを考慮して読み込み
            data = sr.ReadLine()   'ver
            ' The first line counts as the VERSION2 marker only when more data follows it.
            ' Otherwise the old layout is assumed and this same line is used as the before-group
            ' value.
            If sr.Peek >= 0 Then
                If data = VERSION2 Then
                    isNewVer = True
                End If
            End If
            If isNewVer Then
                If sr.Peek >= 0 Then
                    data = sr.ReadLine()
                    ' The line is parsed as hex, so "A" gives 10. Text that does not parse gives 0
                    ' through Val, and values outside 0 to 15 fall back to group 0.
                    dv = Val("&H" & data)
                    If dv < 0 Or dv > 15 Then dv = 0
                    Me.cboBeforeGroup.SelectedIndex = dv
                End If

                If sr.Peek >= 0 Then
                    data = sr.ReadLine()
                    ' Every field is written with a trailing separator, so a line of 16 values
                    ' splits into 17 pieces with UBound 16. The i >= UBound check stops before
                    ' that empty last piece. On a shorter line it stops early and leaves the
                    ' remaining boxes as they were.
                    vals = data.Split(SETTING_SEPARATE)
                    For i = 0 To UBound(txtAfterGroup, 1)
                        If i >= UBound(vals, 1) Then Exit For
                        ' When a text actually changes, TextChanged runs changeCtlGroup, which
                        ' also stores the value into the afterGroup row just selected. The matrix
                        ' lines read below overwrite that row afterwards.
                        Me.txtAfterGroup(i).Text = Me.convHex(vals(i))
                    Next
                End If
                If sr.Peek >= 0 Then
                    data = sr.ReadLine()
                    vals = data.Split(SETTING_SEPARATE)
                    For i = 0 To UBound(txtAfterLayer, 1)
                        If i >= UBound(vals, 1) Then Exit For
                        Me.txtAfterLayer(i).Text = Me.convHex(vals(i))
                    Next
                End If

                ' Each before-group row is read as a pair of lines: a group line, then a layer
                ' line. The inner loops reuse the first-dimension bound, so both tables are
                ' treated as square, which matches the way writeLLGS writes them.
                For i = 0 To UBound(Me.afterGroup, 1) '1行ごとに処理
                    If sr.Peek < 0 Then Exit For

                    data = sr.ReadLine()   'グループコントロール
                    vals = data.Split(SETTING_SEPARATE)
                    For j = 0 To UBound(Me.afterGroup, 1) '16組のカンマ分け
                        If j >= UBound(vals, 1) Then Exit For
                        Me.afterGroup(i, j) = Me.convHex(vals(j))
                    Next
                    If sr.Peek < 0 Then Exit For

                    data = sr.ReadLine()   'レイヤーコントロール
                    vals = data.Split(SETTING_SEPARATE)
                    For j = 0 To UBound(Me.afterLayer, 1) '16組のカンマ分け
                        If j >= UBound(vals, 1) Then Exit For
                        Me.afterLayer(i, j) = Me.convHex(vals(j))
                    Next
                Next

                If sr.Peek >= 0 Then
                    data = sr.ReadLine()   '色データ
                    vals = data.Split(SETTING_SEPARATE)
                    For i = 0 To UBound(Me.cboAfterColor, 1) '16組のカンマ分け
                        If i >= UBound(vals, 1) Then Exit For
                        Me.cboAfterColor(i).Text = Me.convHex(vals(i))
                    Next
                End If
                If sr.Peek >= 0 Then
                    data = sr.ReadLine()   '文字属性データ
                    vals = data.Split(SETTING_SEPARATE)
                    For i = 0 To UBound(Me.cboAfterMojishu, 1) '16組のカンマ分け
                        If i >= UBound(vals, 1) Then Exit For
                        Me.cboAfterMojishu(i).Text = Me.convHex(vals(i))
                    Next
                End If
                If sr.Peek >= 0 Then
                    data = sr.ReadLine()   'フォントデータ
                    vals = data.Split(SETTING_SEPARATE)
                    For i = 0 To UBound(Me.cboAfterFont, 1) '2組のカンマ分け
                        If i >= UBound(vals, 1) Then Exit For
                        ' Font names are kept as plain text and are not passed through convHex.
                        Me.cboAfterFont(i).Text = vals(i)
                    Next
                End If

            Else
                ' In the old layout the line already read is the before-group value, and every
                ' later value sits on its own line.
                If sr.Peek >= 0 Then
                    dv = Val("&H" & data)
                    If dv < 0 Or dv > 15 Then dv = 0
                    Me.cboBeforeGroup.SelectedIndex = dv
                End If

                For i = 0 To UBound(Me.afterGroup, 1) '1行ごとに処理
                    If sr.Peek < 0 Then
                        ' A missing group line defaults to the selected before-group's own text.
                        Me.txtAfterGroup(i).Text = Me.cboBeforeGroup.Text
                    Else
                        data = sr.ReadLine()   'グループコントロール
                        Me.txtAfterGroup(i).Text = Me.convHex(data)

                    End If
                Next

                For i = 0 To UBound(Me.afterLayer, 1)
                    If sr.Peek < 0 Then
                        ' A missing layer line defaults to the box's own number in hex; for
                        ' example, box 11 gets "B".
                        Me.txtAfterLayer(i).Text = Hex(i)
                    Else
                        data = sr.ReadLine()   'レイヤーコントロール
                        Me.txtAfterLayer(i).Text = Me.convHex(data)
                    End If
                Next

                ' This line is read and discarded before the color values. Color and
                ' text-attribute lines hold decimal combo indexes parsed with CInt, and a missing
                ' one defaults to index i.
                data = sr.ReadLine()   '色データ
                For i = 0 To UBound(Me.cboAfterColor, 1)
                    If sr.Peek < 0 Then
                        Me.cboAfterColor(i).SelectedIndex = i
                    Else
                        data = sr.ReadLine()
                        Me.cboAfterColor(i).SelectedIndex = CInt(data)
                    End If
                Next

                For i = 0 To UBound(Me.cboAfterMojishu, 1)
                    If sr.Peek < 0 Then
                        Me.cboAfterMojishu(i).SelectedIndex = i
                    Else
                        data = sr.ReadLine()
                        Me.cboAfterMojishu(i).SelectedIndex = CInt(data)
                    End If
                Next

                For i = 0 To UBound(Me.cboAfterFont, 1)
                    If sr.Peek < 0 Then Exit For
                    data = sr.ReadLine()
                    Me.cboAfterFont(i).Text = data
                Next
            End If
            ' Both layouts end with the three checkbox flags. writeLLGS writes them as True or
            ' False, which CBool parses back.
            If sr.Peek > 0 Then
                data = sr.ReadLine()
                Me.chkChangeLayerOff.Checked = CBool(data)
            End If
            If sr.Peek > 0 Then
                data = sr.ReadLine()
                Me.chkChangeColorOff.Checked = CBool(data)
            End If
            If sr.Peek > 0 Then
                data = sr.ReadLine()
                Me.chkChangeMojiOff.Checked = CBool(data)
            End If

        End Using
    End Sub

    Private Sub writeLLGS(Optional ByVal LLGSFile As String = DEFAULT_SETTING_FILE)
        Dim i, j As Integer
        Dim wdata As String

        ' The file is overwritten rather than appended, in the same encoding that readLLGS uses.
        Dim sw As New System.IO.StreamWriter(LLGSFile, False, System.Text.Encoding.GetEncoding(DEFAULT_ENCODE))

        currentFileName = LLGSFile
        Me.Text = FORM_TITLE & " - [" & currentFileName & "]"
        ' The output order must match the VERSION2 branch of readLLGS line for line: marker,
        ' before-group, after-group boxes, after-layer boxes, then a group line and a layer line
        ' per matrix row, then colors, text attributes, fonts and the three flags.
        sw.WriteLine(VERSION2)
        sw.WriteLine(Me.cboBeforeGroup.Text)
        wdata = ""
        For i = 0 To UBound(Me.txtAfterGroup, 1)
            ' Each value is followed by SETTING_SEPARATE, leaving a trailing separator. The
            ' reader's UBound check relies on that separator to include the last value.
            wdata &= Me.txtAfterGroup(i).Text & SETTING_SEPARATE
        Next
        sw.WriteLine(wdata)
        wdata = ""
        For i = 0 To UBound(Me.txtAfterLayer, 1)
            wdata &= Me.txtAfterLayer(i).Text & SETTING_SEPARATE
        Next
        sw.WriteLine(wdata)

        For i = 0 To Me.afterGroup.GetUpperBound(0)
            wdata = ""
            For j = 0 To Me.afterGroup.GetUpperBound(0)
                wdata &= Me.afterGroup(i, j) & SETTING_SEPARATE
            Next

            'グループコントロール
            sw.WriteLine(wdata)
            wdata = ""
            For j = 0 To Me.afterLayer.GetUpperBound(0)
                wdata &= Me.afterLayer(i, j) & SETTING_SEPARATE
            Next

            'レイヤーコントロール
            sw.WriteLine(wdata)
        Next

        wdata = ""
        For i = 0 To Me.cboAfterColor.GetUpperBound(0)
            wdata &= Me.cboAfterColor(i).Text & SETTING_SEPARATE
        Next
        '色データ
        sw.WriteLine(wdata)
        wdata = ""
        For i = 0 To Me.cboAfterMojishu.GetUpperBound(0)
            wdata &= Me.cboAfterMojishu(i).Text & SETTING_SEPARATE
        Next
        '文字属性データ
        sw.WriteLine(wdata)
        wdata = ""
        For i = 0 To Me.cboAfterFont.GetUpperBound(0)
            wdata &= Me.cboAfterFont(i).Text & SETTING_SEPARATE
        Next
        'フォントデータ
        sw.WriteLine(wdata)

        sw.WriteLine(Me.chkChangeLayerOff.Checked)
        sw.WriteLine(Me.chkChangeColorOff.Checked)
        sw.WriteLine(Me.chkChangeMojiOff.Checked)

        sw.Close()
    End Sub

    ''' <summary>
    ''' Val reads the hex digits that follow &amp;H and stops at the first other character. So "a"
    ''' gives "A", "1f" gives "1F", and "" or "x" gives "0". Hex returns upper case. If the
    ''' conversion throws, "0" is returned.
    ''' </summary>
    Private Function convHex(ByVal str As String) As String
        Try
            Dim va As Integer
            va = Val("&H" & str)
            Return Hex(va)
        Catch ex As Exception
            Return "0"
        End Try

    End Function

    Private Sub changeCtlLayer(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtAfterLayer0.TextChanged, txtAfterLayer1.TextChanged, _
          txtAfterLayer2.TextChanged, txtAfterLayer3.TextChanged, _
          txtAfterLayer4.TextChanged, txtAfterLayer5.TextChanged, _
          txtAfterLayer6.TextChanged, txtAfterLayer7.TextChanged, _
          txtAfterLayer8.TextChanged, txtAfterLayer9.TextChanged, _
          txtAfterLayerA.TextChanged, txtAfterLayerB.TextChanged, _
          txtAfterLayerC.TextChanged, txtAfterLayerD.TextChanged, _
          txtAfterLayerE.TextChanged, txtAfterLayerF.TextChanged
        Dim idx As Integer
        ' Writing back the normalized text leaves the box holding upper-case hex, so "b" becomes
        ' "B".
        sender.Text = Me.convHex(sender.Text)

        ' Selecting the first character again means the next keystroke replaces the digit.
        Me.txtForcusLayer(sender, e)
        ' The index comes from the last character of the control name, read as hex, so
        ' txtAfterLayerC gives 12. The boxes must keep that naming.
        idx = Val("&H" & sender.name.substring(sender.name.length - 1))
        ' With no before-group selected (index -1), only the box changes and the matrix is left as
        ' it is.
        If Me.cboBeforeGroup.SelectedIndex > -1 Then
            Me.afterLayer(Me.cboBeforeGroup.SelectedIndex, idx) = sender.text
        End If
        ' The list gets both whole tables after every edit, but only while it is shown.
        If frmLayerList.Visible Then
            frmLayerList.syncLayerSet(Me.afterGroup, Me.afterLayer)
        End If
    End Sub

    Private Sub changeCtlGroup(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtAfterGroup0.TextChanged, txtAfterGroup1.TextChanged, _
          txtAfterGroup2.TextChanged, txtAfterGroup3.TextChanged, _
          txtAfterGroup4.TextChanged, txtAfterGroup5.TextChanged, _
          txtAfterGroup6.TextChanged, txtAfterGroup7.TextChanged, _
          txtAfterGroup8.TextChanged, txtAfterGroup9.TextChanged, _
          txtAfterGroupA.TextChanged, txtAfterGroupB.TextChanged, _
          txtAfterGroupC.TextChanged, txtAfterGroupD.TextChanged, _
          txtAfterGroupE.TextChanged, txtAfterGroupF.TextChanged
        Dim idx As Integer
        sender.Text = Me.convHex(sender.Text)
        Me.txtForcusLayer(sender, e)
        ' The steps match changeCtlLayer, but the digit goes into afterGroup; for example,
        ' txtAfterGroup3 with before-group 5 sets afterGroup(5, 3).
        idx = Val("&H" & sender.name.substring(sender.name.length - 1))
        If Me.cboBeforeGroup.SelectedIndex > -1 Then
            Me.afterGroup(Me.cboBeforeGroup.SelectedIndex, idx) = sender.text '遷移後のグループに格納
        End If
        If frmLayerList.Visible Then
            frmLayerList.syncLayerSet(Me.afterGroup, Me.afterLayer)
        End If
    End Sub

    Private Sub txtForcusLayer(ByVal sender As Object, ByVal e As System.EventArgs) _
             Handles txtAfterGroup4.Enter, txtAfterGroup5.Enter, _
            txtAfterGroup6.Enter, txtAfterGroup7.Enter, txtAfterGroup8.Enter, _
            txtAfterGroup9.Enter, txtAfterGroupA.Enter, txtAfterGroupB.Enter, _
            txtAfterGroupC.Enter, txtAfterGroupD.Enter, txtAfterGroupE.Enter, _
            txtAfterGroupF.Enter, txtAfterGroup0.Enter, txtAfterGroup1.Enter, _
            txtAfterGroup2.Enter, txtAfterGroup3.Enter, _
            txtAfterLayer0.Enter, txtAfterLayer1.Enter, txtAfterLayer2.Enter, _
            txtAfterLayer3.Enter, txtAfterLayer4.Enter, txtAfterLayer5.Enter, _
            txtAfterLayer6.Enter, txtAfterLayer7.Enter, txtAfterLayer8.Enter, _
            txtAfterLayer9.Enter, txtAfterLayerA.Enter, txtAfterLayerB.Enter, _
            txtAfterLayerC.Enter, txtAfterLayerD.Enter, txtAfterLayerE.Enter, _
            txtAfterLayerF.Enter
        ' Selecting one character from the start makes each box a single-digit overwrite field
        ' whenever it gains focus or the change handlers rewrite it.
        sender.SelectionStart = 0
        sender.SelectionLength = 1
    End Sub

    Private Sub mnuHelpVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpVersion.Click
        frmVersion.ShowDialog()
    End Sub

    Private Sub mnuViewLayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewLayer.Click
        frmLayerList.Show()
        frmLayerList.syncLayerSet(Me.afterGroup, Me.afterLayer)
        ' Focus returns to this form after the list is shown and filled.
        Me.Activate()
    End Sub

    Private Sub mnuFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOpen.Click
        Dim ret As DialogResult
        Dim op_stat As Boolean = False

        Me.OFD1.Filter = FILE_FILTER
        ret = Me.OFD1.ShowDialog()

        If ret <> DialogResult.OK Then
            Exit Sub
        End If

        ' The list is hidden while loading, because each box edit made by readLLGS would otherwise
        ' resync it. It is shown again and synced once at the end.
        If frmLayerList.Visible Then
            op_stat = True
            frmLayerList.Visible = False
        End If

        ' Defaults are reapplied before reading, as on form load, so readLLGS starts from a fresh
        ' state rather than the previous file's values.
        Me.setDefaultLayer()        '初期化する
        Me.setDefaultColor()

        ' Unlike at form load, a missing JWC temp file disables the change button without a
        ' message.
        If My.Computer.FileSystem.FileExists(DEFAULT_JWC_FILE) = False Then
            Me.btnChange.Enabled = False
        Else
            Me.setDefaultMoji()
        End If
        Me.cboBeforeGroup.Text = "0"    '遷移後グループは0
        Me.SFD1.InitialDirectory = Me.OFD1.InitialDirectory
        Me.readLLGS(Me.OFD1.FileName)

        If op_stat Then
            frmLayerList.Visible = True
            frmLayerList.syncLayerSet(Me.afterGroup, Me.afterLayer)
        End If
    End Sub

End Class
