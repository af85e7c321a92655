' Fills the form's indexed control arrays from the individually named designer controls, so that
' other code can reach each row by index in a loop. The group and layer text boxes hold 16 entries
' each, and indexes 10 to 15 map to controls whose names end in A to F. The colour combo array
' holds 9 entries, and each character-related combo and label array holds 10. The arrays must be
' allocated with at least these bounds before setArrayControl runs, or an IndexOutOfRangeException
' is thrown. The method must also run before any code reads the arrays.
Partial Public Class frmLGChange
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only references are copied, so an array element and its named control are the same object.
    ''' Setting Text through txtAfterGroup(3) therefore changes txtAfterGroup3 on screen.
    ''' </summary>
    Private Sub setArrayControl()
        txtAfterGroup(0) = txtAfterGroup0
        txtAfterGroup(1) = txtAfterGroup1
        txtAfterGroup(2) = txtAfterGroup2
        txtAfterGroup(3) = txtAfterGroup3
        txtAfterGroup(4) = txtAfterGroup4
        txtAfterGroup(5) = txtAfterGroup5
        txtAfterGroup(6) = txtAfterGroup6
        txtAfterGroup(7) = txtAfterGroup7
        txtAfterGroup(8) = txtAfterGroup8
        txtAfterGroup(9) = txtAfterGroup9
        ' Index i pairs with the control whose suffix is i written as one hexadecimal digit, so 10
        ' maps to A, 12 to C and 15 to F.
        txtAfterGroup(10) = txtAfterGroupA
        txtAfterGroup(11) = txtAfterGroupB
        txtAfterGroup(12) = txtAfterGroupC
        txtAfterGroup(13) = txtAfterGroupD
        txtAfterGroup(14) = txtAfterGroupE
        txtAfterGroup(15) = txtAfterGroupF

        ' The layer boxes use the same 0 to F suffix scheme as the group boxes, 16 entries in all.
        txtAfterLayer(0) = txtAfterLayer0
        txtAfterLayer(1) = txtAfterLayer1
        txtAfterLayer(2) = txtAfterLayer2
        txtAfterLayer(3) = txtAfterLayer3
        txtAfterLayer(4) = txtAfterLayer4
        txtAfterLayer(5) = txtAfterLayer5
        txtAfterLayer(6) = txtAfterLayer6
        txtAfterLayer(7) = txtAfterLayer7
        txtAfterLayer(8) = txtAfterLayer8
        txtAfterLayer(9) = txtAfterLayer9
        txtAfterLayer(10) = txtAfterLayerA
        txtAfterLayer(11) = txtAfterLayerB
        txtAfterLayer(12) = txtAfterLayerC
        txtAfterLayer(13) = txtAfterLayerD
        txtAfterLayer(14) = txtAfterLayerE
        txtAfterLayer(15) = txtAfterLayerF

        ' Only nine colour combos exist, indexes 0 to 8, so loops over this array stop at 8 rather
        ' than 15.
        cboAfterColor(0) = cboAfterColor0
        cboAfterColor(1) = cboAfterColor1
        cboAfterColor(2) = cboAfterColor2
        cboAfterColor(3) = cboAfterColor3
        cboAfterColor(4) = cboAfterColor4
        cboAfterColor(5) = cboAfterColor5
        cboAfterColor(6) = cboAfterColor6
        cboAfterColor(7) = cboAfterColor7
        cboAfterColor(8) = cboAfterColor8

        ' The array names carry an After prefix that the control names lack, but index i still
        ' pairs with the control suffix i, from 0 to 9.
        cboAfterMojishu(0) = cboMojishu0
        cboAfterMojishu(1) = cboMojishu1
        cboAfterMojishu(2) = cboMojishu2
        cboAfterMojishu(3) = cboMojishu3
        cboAfterMojishu(4) = cboMojishu4
        cboAfterMojishu(5) = cboMojishu5
        cboAfterMojishu(6) = cboMojishu6
        cboAfterMojishu(7) = cboMojishu7
        cboAfterMojishu(8) = cboMojishu8
        cboAfterMojishu(9) = cboMojishu9

        cboAfterFont(0) = cboMojiFont0
        cboAfterFont(1) = cboMojiFont1
        cboAfterFont(2) = cboMojiFont2
        cboAfterFont(3) = cboMojiFont3
        cboAfterFont(4) = cboMojiFont4
        cboAfterFont(5) = cboMojiFont5
        cboAfterFont(6) = cboMojiFont6
        cboAfterFont(7) = cboMojiFont7
        cboAfterFont(8) = cboMojiFont8
        cboAfterFont(9) = cboMojiFont9

        ' The four label arrays share index ranges with the font and mojishu combos, so one index
        ' reads a whole row across all of them.
        lblMojiWidth(0) = lblMojiWidth0
        lblMojiWidth(1) = lblMojiWidth1
        lblMojiWidth(2) = lblMojiWidth2
        lblMojiWidth(3) = lblMojiWidth3
        lblMojiWidth(4) = lblMojiWidth4
        lblMojiWidth(5) = lblMojiWidth5
        lblMojiWidth(6) = lblMojiWidth6
        lblMojiWidth(7) = lblMojiWidth7
        lblMojiWidth(8) = lblMojiWidth8
        lblMojiWidth(9) = lblMojiWidth9

        lblMojiHeight(0) = lblMojiHeight0
        lblMojiHeight(1) = lblMojiHeight1
        lblMojiHeight(2) = lblMojiHeight2
        lblMojiHeight(3) = lblMojiHeight3
        lblMojiHeight(4) = lblMojiHeight4
        lblMojiHeight(5) = lblMojiHeight5
        lblMojiHeight(6) = lblMojiHeight6
        lblMojiHeight(7) = lblMojiHeight7
        lblMojiHeight(8) = lblMojiHeight8
        lblMojiHeight(9) = lblMojiHeight9

        lblMojiSpace(0) = lblMojiSpace0
        lblMojiSpace(1) = lblMojiSpace1
        lblMojiSpace(2) = lblMojiSpace2
        lblMojiSpace(3) = lblMojiSpace3
        lblMojiSpace(4) = lblMojiSpace4
        lblMojiSpace(5) = lblMojiSpace5
        lblMojiSpace(6) = lblMojiSpace6
        lblMojiSpace(7) = lblMojiSpace7
        lblMojiSpace(8) = lblMojiSpace8
        lblMojiSpace(9) = lblMojiSpace9

        lblMojiColor(0) = lblMojiColor0
        lblMojiColor(1) = lblMojiColor1
        lblMojiColor(2) = lblMojiColor2
        lblMojiColor(3) = lblMojiColor3
        lblMojiColor(4) = lblMojiColor4
        lblMojiColor(5) = lblMojiColor5
        lblMojiColor(6) = lblMojiColor6
        lblMojiColor(7) = lblMojiColor7
        lblMojiColor(8) = lblMojiColor8
        lblMojiColor(9) = lblMojiColor9
    End Sub
End Class
