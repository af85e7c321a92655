' Converts a drawing data file through a chain of line-by-line text rewrites, driven by form
' tables that map layer group/layer pairs, colour numbers and text types with their fonts.
' btnChange_Click saves the settings with writeLLGS and copies DEFAULT_JWC_FILE into
' DEFAULT_TEMP_FILE. For each enabled stage it then copies the temp file back over
' DEFAULT_JWC_FILE, and changeLayer, changeColor or changeMoji rewrite it into the temp file
' again, so each stage reads the previous stage's output. The afterGroup/afterLayer tables, the
' colour tables and the text attribute labels are filled by the initialize and setDefault routines
' and must be ready before a conversion runs.
Partial Public Class frmLGChange
    Inherits System.Windows.Forms.Form


    Private Sub mnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSave.Click
        ' With a name already known, settings are written straight to it. Otherwise this falls
        ' back to the Save As dialog path.
        If currentFileName = "" Then  'まだ一度もファイル名が指定されていない場合
            SaveFile()
            Exit Sub
        End If

        writeLLGS(currentFileName)  '後処理で保存
        ' The "saved" label is shown only until Timer1 next ticks; Timer1_Tick hides it and stops
        ' the timer.
        lblSaved.Visible = True
        Timer1.Enabled = True
    End Sub

    Private Sub mnuFileSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSaveAs.Click
        SaveFile()
    End Sub

    Private Sub SaveFile()
        ' The chosen name is passed to writeLLGS only. currentFileName is not updated here, so a
        ' later plain Save opens the dialog again.
        SFD1.Filter = FILE_FILTER
        Dim stRet As DialogResult = SFD1.ShowDialog

        If stRet = DialogResult.OK Then
            OFD1.InitialDirectory = SFD1.InitialDirectory  '保存と読込ダイアログを合わせる
            writeLLGS(SFD1.FileName)    '後処理で保存
            lblSaved.Visible = True
            Timer1.Enabled = True
        End If
    End Sub


    Private Sub txtForcusClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtAfterGroup9.MouseClick, txtAfterGroup8.MouseClick, txtAfterGroup7.MouseClick, txtAfterGroup6.MouseClick, txtAfterGroup5.MouseClick, txtAfterGroup4.MouseClick, txtAfterGroup3.MouseClick, txtAfterGroup2.MouseClick, txtAfterGroup1.MouseClick, txtAfterGroup0.MouseClick, txtAfterGroupA.MouseClick, txtAfterGroupB.MouseClick, txtAfterGroupC.MouseClick, txtAfterGroupD.MouseClick, txtAfterGroupE.MouseClick, txtAfterGroupF.MouseClick, txtAfterLayer9.MouseClick, txtAfterLayer8.MouseClick, txtAfterLayer7.MouseClick, txtAfterLayer6.MouseClick, txtAfterLayer5.MouseClick, txtAfterLayer4.MouseClick, txtAfterLayer3.MouseClick, txtAfterLayer2.MouseClick, txtAfterLayer1.MouseClick, txtAfterLayer0.MouseClick, txtAfterLayerA.MouseClick, txtAfterLayerB.MouseClick, txtAfterLayerC.MouseClick, txtAfterLayerD.MouseClick, txtAfterLayerE.MouseClick, txtAfterLayerF.MouseClick
        ' Selects just the first character, so a click on any of the 32 single-digit boxes leaves
        ' that digit ready to be typed over. sender is late bound, so each handled control must
        ' expose SelectionStart and SelectionLength.
        sender.SelectionStart = 0
        sender.SelectionLength = 1
    End Sub

    Private Sub cboBeforeGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBeforeGroup.SelectedIndexChanged
        Dim i As Integer
        ' Shows the 16 target group/layer pairs for the chosen source group. UBound on the
        ' two-dimensional afterLayer returns the bound of its first dimension, so the loop relies
        ' on the table being square (16 by 16).
        For i = 0 To UBound(afterLayer)
            txtAfterGroup(i).Text = afterGroup(sender.SelectedIndex, i)
            txtAfterLayer(i).Text = afterLayer(sender.SelectedIndex, i)
        Next i
    End Sub

    Private Sub setDefaultLayer()
        'デフォルトの設定は、冗長ではあるが、こうしておく

        'ベフォアーグループを0に
        cboBeforeGroup.Text = "0"

        'アフターグループ／レイヤーを書き替える
        Dim grp As Integer
        ' Builds the identity mapping: source group g, layer i maps to group Hex(g), layer Hex(i).
        ' For example, entry (3, 10) becomes group "3", layer "A", which changeLayer treats as
        ' unchanged. The text boxes show the row for source group 0, so every displayed group is
        ' "0" and the layers run 0 to F.
        For grp = 0 To 15
            txtAfterLayer(grp).Text = Hex(grp)
            txtAfterGroup(grp).Text = "0"

            Dim i As Integer
            For i = 0 To 15
                afterGroup(grp, i) = Hex(grp)
                afterLayer(grp, i) = Hex(i)
            Next i
        Next grp
    End Sub


    Private Sub setDefaultColor()
        Dim count As Integer
        Dim i As Integer
        ' Each colour combo lists the numbers 1 to 9 and starts at its own number (combo 0 shows
        ' 1), which is the identity colour mapping.
        For count = 0 To UBound(cboAfterColor)
            cboAfterColor(count).Items.Clear()
            For i = 0 To 8
                cboAfterColor(count).Items.Add(i + 1)
            Next i
            cboAfterColor(count).Text = count + 1
        Next count

        ' Combo n is painted with table entry n, so colour number n+1 uses entry n, matching
        ' afterColorChanged and setMojiAttribute.
        For count = 0 To UBound(cboAfterColor)
            cboAfterColor(count).ForeColor = foreColorSet(count)
            cboAfterColor(count).BackColor = backColorSet(count)
        Next count
    End Sub


    Private Sub setDefaultMoji()

        Dim i As Integer
        Dim textWord As String, length As Integer
        Dim tmpReader As System.IO.StreamReader
        Dim tmp As String

        '変更前の値をセットする
        tmpReader = New System.IO.StreamReader(DEFAULT_JWC_FILE)
        ' Only header lines are inspected, and the key is their first three characters, or two
        ' when the line is shorter. Reading stops at the colour line, so the scale and the height,
        ' width and spacing lines must come before it to be picked up.
        tmp = tmpReader.ReadLine()
        While (tmpReader.Peek() >= 0)

            If tmp.Length >= 3 Then
                length = 3
            Else
                length = 2
            End If

            textWord = Microsoft.VisualBasic.Left(tmp, length)

            If textWord = SHUKU_HEAD Then
                ' The scale values start at the fourth character and the text attribute values at
                ' the fifth, just past each key.
                setShukushaku(Mid(tmp, 4))
            ElseIf textWord = MOJI_HEIGHT_NAME Then
                setMojiAttribute(lblMojiHeight, Mid(tmp, 5))
            ElseIf textWord = MOJI_WIDTH_NAME Then
                setMojiAttribute(lblMojiWidth, Mid(tmp, 5))
            ElseIf textWord = MOJI_SPACE_NAME Then
                setMojiAttribute(lblMojiSpace, Mid(tmp, 5))
            ElseIf textWord = MOJI_COLOR_NAME Then
                setMojiAttribute(lblMojiColor, Mid(tmp, 5), True)
                Exit While
            End If

            tmp = tmpReader.ReadLine()
        End While
        tmpReader.Close()

        'フォントにて ""を一度付けてきれいにする
        For i = 0 To UBound(cboAfterFont)
            ' An empty font choice means "keep the font the file already has" in changeMoji, so
            ' resetting clears every choice.
            cboAfterFont(i).Text = ""
        Next i

        '文字種 わざわざ数値を取り出す
        For i = 0 To UBound(cboAfterMojishu)
            ' Text type n maps to itself, and because the items are 1..n the selected index
            ' becomes n-1, which changeMoji uses as an index into the attribute labels.
            cboAfterMojishu(i).Text = i + 1
        Next i
    End Sub


    Private Sub setMojiAttribute(ByVal obj1 As Object, ByVal strAttribute As String, Optional ByVal colorFlag As Boolean = False)
        Dim strTemp As String
        Dim num As Integer, index As Integer

        ' Splits up to ten space-separated values into obj1(0) to obj1(9). When the text has fewer
        ' values, the last one has no trailing space and is never removed, so it repeats. For
        ' example, "2 3 5" fills 2, 3, 5, 5, 5 and so on.
        For index = 0 To 9
            strAttribute = LTrim(strAttribute)
            num = InStr(strAttribute, " ")
            If num > 0 Then
                strTemp = Microsoft.VisualBasic.Left(strAttribute, num - 1)
                strAttribute = Mid(strAttribute, num + 1)
            Else
                strTemp = strAttribute
            End If

            obj1(index).text = strTemp

            ' Each token must then be a number from 1 to 9, or the colour table lookup fails.
            If colorFlag Then
                ' Colour number c is drawn with table entry c - 1, as on the colour tab.
                obj1(index).BackColor = backColorSet(CInt(strTemp) - 1)
                obj1(index).ForeColor = foreColorSet(CInt(strTemp) - 1)
            End If

        Next index
    End Sub


    Private Sub setShukushaku(ByVal strAttribute As String)
        Dim strTemp As String
        Dim num As Integer, index As Integer

        ' Parses sixteen space-separated values into shukuShaku. As in setMojiAttribute, missing
        ' values repeat the last one; for example, "1 10" yields 1 followed by fifteen copies of
        ' 10.
        For index = 0 To 15
            strAttribute = LTrim(strAttribute)
            num = InStr(strAttribute, " ")
            If num > 0 Then
                strTemp = Microsoft.VisualBasic.Left(strAttribute, num - 1)
                strAttribute = Mid(strAttribute, num + 1)
            Else
                strTemp = strAttribute
            End If
            shukuShaku(index) = strTemp
        Next index
    End Sub


    Private Sub afterColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAfterColor0.SelectedIndexChanged, cboAfterColor1.SelectedIndexChanged, cboAfterColor2.SelectedIndexChanged, cboAfterColor3.SelectedIndexChanged, cboAfterColor4.SelectedIndexChanged, cboAfterColor5.SelectedIndexChanged, cboAfterColor6.SelectedIndexChanged, cboAfterColor7.SelectedIndexChanged, cboAfterColor8.SelectedIndexChanged
        '選択された色で表示する
        Dim selectedIndex As Integer
        ' Selected index i stands for colour number i+1, so it reads table entry i directly.
        selectedIndex = sender.SelectedIndex

        sender.ForeColor = foreColorSet(selectedIndex)
        sender.BackColor = backColorSet(selectedIndex)
    End Sub


    Private Sub btnResetLayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetLayer.Click
        setDefaultLayer()

        ' After resetting, the same group and layer tables are handed to frmLayerList so both
        ' forms show the same mapping.
        frmLayerList.syncLayerSet(afterGroup, afterLayer)
    End Sub

    Private Sub btnResetColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetColor.Click
        setDefaultColor()
    End Sub

    Private Sub btnResetMoji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetMoji.Click
        setDefaultMoji()
    End Sub


    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        Close()
    End Sub


    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        Dim tempStr As String

        ' Settings are saved before converting, so the mapping used is also the one on disk.
        ' Without a file name, writeLLGS is called with no argument.
        If currentFileName = "" Then writeLLGS() Else writeLLGS(currentFileName)
        Dim sr As New System.IO.StreamReader(DEFAULT_JWC_FILE, System.Text.Encoding.GetEncoding(DEFAULT_ENCODE))
        Dim sw As New System.IO.StreamWriter(DEFAULT_TEMP_FILE, False, System.Text.Encoding.GetEncoding(DEFAULT_ENCODE))

        ' First pass: a plain copy into the temp file, except that a line that is exactly "hq" is
        ' rewritten as "hd".
        While (sr.Peek() >= 0)
            tempStr = sr.ReadLine()

            If tempStr = "hq" Then
                tempStr = "hd"
            End If
            sw.WriteLine(tempStr)
        End While
        sw.Close()
        sr.Close()


        ' Each enabled stage first copies the temp file over DEFAULT_JWC_FILE, because every stage
        ' reads DEFAULT_JWC_FILE and writes DEFAULT_TEMP_FILE. The stages therefore run in the
        ' order layer, colour, text, and the final result is in DEFAULT_TEMP_FILE. With every
        ' stage off, the temp file holds only the first pass.
        If chkChangeLayerOff.Checked = False Then
            FileCopy(DEFAULT_TEMP_FILE, DEFAULT_JWC_FILE)
            changeLayer()
        End If

        If chkChangeColorOff.Checked = False Then
            FileCopy(DEFAULT_TEMP_FILE, DEFAULT_JWC_FILE)
            changeColor()
        End If

        If chkChangeMojiOff.Checked = False Then
            FileCopy(DEFAULT_TEMP_FILE, DEFAULT_JWC_FILE)
            changeMoji()
        End If

        Close()
    End Sub


    Private Sub changeLayer()
        Dim crCol As Integer, crRow As Integer
        Dim tempStr As String
        Dim writeFlag As Boolean
        Dim sr As System.IO.StreamReader

        ' crCol and crRow hold the current source group and layer, read as one hex digit from the
        ' last character of their header lines. A group line must come before the first layer
        ' line, because crCol starts at -1 and is used as an array index.
        Dim lgFlag As Boolean = False
        crRow = -1
        crCol = -1

        sr = New System.IO.StreamReader(DEFAULT_JWC_FILE, System.Text.Encoding.GetEncoding(DEFAULT_ENCODE))
        Dim sw As System.IO.StreamWriter
        sw = New System.IO.StreamWriter(DEFAULT_TEMP_FILE, False, System.Text.Encoding.GetEncoding(DEFAULT_ENCODE))

        While (sr.Peek() >= 0)
            tempStr = sr.ReadLine()
            writeFlag = False

            If Microsoft.VisualBasic.Left(tempStr, 2) = LAYER_GROUP_HEAD Or Microsoft.VisualBasic.Left(tempStr, 2) = LAYER_HEAD Then
                ' Source group lines are dropped (writeFlag). Instead, each layer line is written
                ' with its own group line in front.
                If Microsoft.VisualBasic.Left(tempStr, 2) = LAYER_GROUP_HEAD Then
                    crCol = Val("&H" & Microsoft.VisualBasic.Right(tempStr, 1))
                    writeFlag = True
                Else
                    crRow = Val("&H" & Microsoft.VisualBasic.Right(tempStr, 1))
                    ' For example, group line ending "3" and layer line ending "a" give (3, 10).
                    ' If afterGroup(3, 10) is "5" and afterLayer(3, 10) is "A", the output is
                    ' LAYER_GROUP_HEAD & "5" and then LAYER_HEAD & "a". The embedded vbCrLf makes
                    ' WriteLine emit two lines.
                    If Hex(crCol) <> afterGroup(crCol, crRow) Or _
                       Hex(crRow) <> afterLayer(crCol, crRow) Then
                        tempStr = LAYER_GROUP_HEAD & afterGroup(crCol, crRow).ToLower & vbCrLf & _
                                  LAYER_HEAD & afterLayer(crCol, crRow).ToLower
                    Else
                        ' Unchanged pairs keep the original layer line and get the original group
                        ' back in lowercase hex.
                        tempStr = LAYER_GROUP_HEAD & Hex(crCol).ToLower & vbCrLf & tempStr
                    End If
                End If
            End If

            If writeFlag = False Then
                sw.WriteLine(tempStr)
            End If

        End While
        sr.Close()
        sw.Close()
    End Sub


    Private Sub changeColor()
        Dim tempStr As String
        Dim strLCLen As Integer
        Dim lc As Integer
        Dim sr As System.IO.StreamReader

        strLCLen = COLOR_HEAD.Length()

        sr = New System.IO.StreamReader(DEFAULT_JWC_FILE, System.Text.Encoding.GetEncoding(DEFAULT_ENCODE))
        Dim sw As System.IO.StreamWriter
        sw = New System.IO.StreamWriter(DEFAULT_TEMP_FILE, False, System.Text.Encoding.GetEncoding(DEFAULT_ENCODE))

        While (sr.Peek() >= 0)
            tempStr = sr.ReadLine()

            ' A colour line carries the source colour number after COLOR_HEAD. Number n takes the
            ' text of combo n-1; for example, "3" is replaced by cboAfterColor(2).Text. A zero or
            ' non-numeric value (Val gives 0) is left as it is.
            If Microsoft.VisualBasic.Left(tempStr, strLCLen) = COLOR_HEAD Then    'lcならば
                lc = Val(tempStr.Substring(strLCLen))
                If lc > 0 Then
                    tempStr = COLOR_HEAD & cboAfterColor(lc - 1).Text
                End If
            End If

            sw.WriteLine(tempStr)
        End While
        sr.Close()
        sw.Close()
    End Sub

    Private Sub changeMoji()

        Dim lc As Integer
        Dim strFontLine As String = ""
        Dim scCurrentNum As Integer
        Dim cnNum As Integer
        Dim tempStr As String
        Dim subStituteFlag As Boolean

        Dim element As Integer, currentGroup As Integer

        ' The font line key is cn followed by a double quote and a dollar sign. It shares the
        ' MOJI_HEAD prefix, so the first branch below must exclude it explicitly, along with
        ' MOJI_NINNI_HEAD.
        Dim strFontHead As String = "cn""$"

        Dim tempVal As Single
        Dim textWidth1 As Double, textWidth2 As Double
        Dim textHeight1 As Double, textHeight2 As Double

        Dim textX As Double, textY As Double
        Dim sr As System.IO.StreamReader

        sr = New System.IO.StreamReader(DEFAULT_JWC_FILE, System.Text.Encoding.GetEncoding(DEFAULT_ENCODE))
        Dim sw As System.IO.StreamWriter
        sw = New System.IO.StreamWriter(DEFAULT_TEMP_FILE, False, System.Text.Encoding.GetEncoding(DEFAULT_ENCODE))

        While (sr.Peek() >= 0)
            tempStr = sr.ReadLine()

            '文字種(subStituteFlag = True)で、
            'とりあえず"cn"であればそこを取り出し、数値を格納する
            If Microsoft.VisualBasic.Left(tempStr, MOJI_HEAD.Length) = MOJI_HEAD _
                    And (Microsoft.VisualBasic.Left(tempStr, MOJI_NINNI_HEAD.Length) <> MOJI_NINNI_HEAD) _
                    And (Microsoft.VisualBasic.Left(tempStr, strFontHead.Length) <> strFontHead) Then
                ' A text type line sets scCurrentNum to the source type for the text lines that
                ' follow and is rewritten to the selected target type. subStituteFlag asks the
                ' next ordinary line to get a font line in front of it.
                cnNum = Mid(tempStr, Len(MOJI_HEAD) + 1)
                If cnNum > 0 Then
                    scCurrentNum = cnNum
                    tempStr = MOJI_HEAD & cboAfterMojishu(cnNum - 1).Text
                    subStituteFlag = True
                End If

            ElseIf Microsoft.VisualBasic.Left(tempStr, MOJI_NINNI_HEAD.Length) = MOJI_NINNI_HEAD Then   '文字種 終了
                ' The end-of-type line turns off all position and font changes (scCurrentNum 0),
                ' but still inserts the last seen font line before the next ordinary line.
                scCurrentNum = 0
                subStituteFlag = True

            ElseIf Microsoft.VisualBasic.Left(tempStr, strFontHead.Length) = strFontHead Then
                ' A font line present in the file resets subStituteFlag, so no extra font line is
                ' inserted after it. The line, replaced by the chosen font when one is set, is
                ' remembered in strFontLine for later insertions.
                If scCurrentNum > 0 Then    '(+1)していたのでこのような形になる
                    If cboAfterFont(scCurrentNum - 1).Text <> "" Then
                        tempStr = strFontHead & "<" & cboAfterFont(scCurrentNum - 1).Text & ">"
                    End If
                    strFontLine = tempStr
                Else
                    '文字種の1行目は
                    strFontLine = tempStr
                End If
                subStituteFlag = False  'cnとは逆の流れでいく

            Else
                If Microsoft.VisualBasic.Left(tempStr, MOJI_KIJUN_HEAD.Length) = MOJI_KIJUN_HEAD Then
                    ' lc selects which corner or edge a text is anchored on for the shift below:
                    ' lc Mod 3 picks the horizontal case and lc < 3, < 6 or above picks the
                    ' vertical case.
                    lc = Mid(tempStr, 3)
                End If
                If Microsoft.VisualBasic.Left(tempStr, LAYER_GROUP_HEAD.Length) = LAYER_GROUP_HEAD Then
                    currentGroup = Val("&H" & Mid(tempStr, LAYER_GROUP_HEAD.Length + 1))
                End If

                'とりあえずのデータだけではいじくれない
                If Microsoft.VisualBasic.Left(tempStr, TEXT_HEAD.Length) = TEXT_HEAD And scCurrentNum > 0 Then
                    ' element is the target type's index and scCurrentNum - 1 the source type's.
                    ' The text is the part after the first double quote, and its length scales the
                    ' width.
                    element = cboAfterMojishu(scCurrentNum - 1).SelectedIndex

                    'サイズ変更の場合、ある一行の文字列の長さを"で決定する
                    tempVal = Len(Mid(tempStr, InStr(tempStr, """") + 1))

                    textWidth1 = (Val(lblMojiWidth(element).Text) + Val(lblMojiSpace(element).Text)) * tempVal
                    textWidth2 = (Val(lblMojiWidth(scCurrentNum - 1).Text) + Val(lblMojiSpace(scCurrentNum - 1).Text)) * tempVal
                    textHeight1 = Val(lblMojiHeight(element).Text)
                    textHeight2 = Val(lblMojiHeight(scCurrentNum - 1).Text)
                    ' The shifts are half the change in size. For example, source width 3 + space
                    ' 0 and target width 5 + space 0 with 4 characters give widths 12 and 20, so
                    ' textX = -4. Source height 3 and target height 5 give textY = -1.
                    textX = (textWidth2 - textWidth1) / 2
                    textY = (textHeight2 - textHeight1) / 2

                    ' Continuing the example: lc Mod 3 = 0 flips textX to +4, 1 sets it to 0, and
                    ' 2 keeps -4. lc below 3 flips textY to +1, 3 to 5 sets it to 0, and 6 or more
                    ' keeps -1.
                    If lc Mod 3 = 0 Then
                        textX *= -1
                    ElseIf lc Mod 3 = 1 Then
                        textX = 0
                    End If

                    If lc < 3 Then
                        textY *= -1
                    ElseIf lc < 6 Then
                        textY = 0
                    End If

                    '新しい座標
                    textX = getTextX(tempStr) + textX
                    textY = getTextY(tempStr) + textY
                    tempStr = setTextXY(tempStr, textX, textY)

                End If

                ' Only the first ordinary line after a type or end-of-type line, with no font line
                ' in between, gets a font line in front. It is the chosen font for the current
                ' type, or else the last font line seen.
                If subStituteFlag Then
                    If scCurrentNum > 0 Then
                        If cboAfterFont(scCurrentNum - 1).Text <> "" Then
                            tempStr = strFontHead & "<" & cboAfterFont(scCurrentNum - 1).Text & ">" & vbCrLf & tempStr
                        Else
                            tempStr = strFontLine & vbCrLf & tempStr
                        End If
                    Else
                        tempStr = strFontLine & vbCrLf & tempStr
                    End If
                End If
                subStituteFlag = False  '一つのif文であったときのみ, 発効(cn途中のcnを考慮)

            End If

            sw.WriteLine(tempStr)
        End While
        sr.Close()
        sw.Close()
    End Sub


    ''' <summary>
    ''' Replaces the second and third whitespace-separated fields and rejoins all fields with single
    ''' spaces. Split() with no argument keeps empty fields for repeated spaces, so those spaces
    ''' survive the rejoin. Mid drops the leading space that the loop adds. The input needs at least
    ''' three fields.
    ''' </summary>
    Private Function setTextXY(ByVal strJWText As String, ByVal textX As Double, ByVal textY As Double) As String
        Dim i As Integer

        Dim strJWTextArray() As String
        strJWTextArray = strJWText.Split()
        strJWTextArray(1) = textX
        strJWTextArray(2) = textY

        strJWText = ""
        For i = LBound(strJWTextArray) To UBound(strJWTextArray)
            strJWText = strJWText & " " & strJWTextArray(i)
        Next i
        Return Mid(strJWText, 2)
    End Function

    ''' <summary>
    ''' Reads the second whitespace-separated field as a Double. getTextY does the same with the
    ''' third; both fail on a non-numeric field.
    ''' </summary>
    Private Function getTextX(ByVal strJWText As String) As Double
        Dim strTextArray() As String = strJWText.Split()
        getTextX = CDbl(strTextArray(1))
    End Function

    Private Function getTextY(ByVal strJWText As String) As Double
        Dim strTextArray() As String = strJWText.Split()
        getTextY = CDbl(strTextArray(2))
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblSaved.Visible = False
        Timer1.Enabled = False
    End Sub

    Private Sub chkOffButton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkChangeLayerOff.CheckedChanged, chkChangeColorOff.CheckedChanged, chkChangeMojiOff.CheckedChanged
        ' The opacity menu is offered only while all three conversions are switched off. Turning
        ' any of them back on hides both the menu and the opacity box.
        If chkChangeColorOff.Checked = True And chkChangeLayerOff.Checked = True And chkChangeMojiOff.Checked = True Then
            mnuViewTouka.Visible = True
        Else
            mnuViewTouka.Visible = False
            txtTouka.Visible = False
        End If
    End Sub

    Private Sub setFromTouka(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTouka.Leave
        Dim intOpacity As Integer
        ' The opacity box is read when focus leaves it and is treated as a percentage. Values
        ' above 100 or at most 0 reset to 100; for example, "150" and "0" both give full opacity,
        ' and "40" gives 0.4.
        intOpacity = Val(txtTouka.Text)

        If intOpacity > 100 Or intOpacity <= 0 Then
            intOpacity = 100
            txtTouka.Text = 100
        End If
        Me.Opacity = intOpacity / 100
    End Sub

    Private Sub mnuViewTouka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewTouka.Click
        ' The menu check state and the opacity box visibility are toggled together, so they stay
        ' in step.
        If mnuViewTouka.Checked = False Then
            mnuViewTouka.Checked = True
            txtTouka.Visible = True
        Else
            mnuViewTouka.Checked = False
            txtTouka.Visible = False
        End If
    End Sub


    Private Sub initializeLayer()
        Dim count As Integer

        ' The source group list holds "0" to "F", so SelectedIndex equals the group number used as
        ' the first index into afterGroup and afterLayer.
        For count = 0 To 15
            cboBeforeGroup.Items.Add(Hex(count))
        Next count
    End Sub


    Private Sub initializeColor()

        ' Nine background/foreground pairs, one per colour number 1 to 9 at index number - 1. Each
        ' pair is read together everywhere a colour is painted.
        backColorSet(0) = Color.Cyan
        backColorSet(1) = Color.Black
        backColorSet(2) = Color.Chartreuse
        backColorSet(3) = Color.Yellow
        backColorSet(4) = Color.Magenta
        backColorSet(5) = Color.Blue
        backColorSet(6) = Color.DarkCyan
        backColorSet(7) = Color.Red
        backColorSet(8) = Color.Orchid

        foreColorSet(0) = Color.Black
        foreColorSet(1) = Color.White
        foreColorSet(2) = Color.Black
        foreColorSet(3) = Color.Black
        foreColorSet(4) = Color.Black
        foreColorSet(5) = Color.White
        foreColorSet(6) = Color.White
        foreColorSet(7) = Color.Black
        foreColorSet(8) = Color.Black
    End Sub


    Private Sub initializeFont()

        canMojiFont(0) = "ＭＳ 明朝"
        canMojiFont(1) = "ＭＳ Ｐ明朝"
        canMojiFont(2) = "ＭＳ ゴシック"
        canMojiFont(3) = "ＭＳ Ｐゴシック"
        canMojiFont(4) = "MS UI Gothic"
        canMojiFont(5) = "HGｺﾞｼｯｸE"
        canMojiFont(6) = "HGPｺﾞｼｯｸE"
        canMojiFont(7) = "HGSｺﾞｼｯｸE"
        canMojiFont(8) = "HG丸ｺﾞｼｯｸM-PRO"
        canMojiFont(9) = "HG創英角ｺﾞｼｯｸUB"
        canMojiFont(10) = "HGP創英角ｺﾞｼｯｸUB"
        canMojiFont(11) = "HGS創英角ｺﾞｼｯｸUB"
        canMojiFont(12) = "HG創英角ﾎﾟｯﾌﾟ体"
        canMojiFont(13) = "HGP創英角ﾎﾟｯﾌﾟ体"
        canMojiFont(14) = "HGS創英角ﾎﾟｯﾌﾟ体"
        canMojiFont(15) = "HG正楷書体-PRO"


        Dim count As Integer, count2 As Integer
        ' Every font combo gets the same sixteen names from canMojiFont. No selection is set here,
        ' so a combo starts empty until a user picks a font.
        For count2 = 0 To UBound(cboAfterFont)
            For count = 0 To UBound(canMojiFont)
                cboAfterFont(count2).Items.Add(canMojiFont(count))
            Next count
        Next count2
    End Sub


    Private Sub initializeMojishu()

        Dim count As Integer, count2 As Integer
        ' Each type combo lists 1 to the number of type combos and starts at its own number.
        ' Because the items are in order, SelectedIndex is always the shown value minus 1, which
        ' changeMoji relies on.
        For count2 = 0 To UBound(cboAfterMojishu)
            For count = 0 To UBound(cboAfterMojishu)
                cboAfterMojishu(count2).Items.Add(count + 1)
            Next count
            cboAfterMojishu(count2).Text = (count2 + 1)
        Next count2
    End Sub

End Class
