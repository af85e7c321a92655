''' <summary>
''' Shows which group/layer pairs are remapped: syncLayerSet rebuilds the list with one row per pair
''' whose target differs from its own hex index, and stripes rows with backColorSet, which the Load
''' handler fills while placing the form to the right of frmLGChange.
''' </summary>
Public Class frmLayerList
    Private backColorSet(1) As Color

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
    ''' <summary>
    ''' レイヤーセットを行う
    ''' </summary>
    ''' <param name="afterGroup">変更後のグループ</param>
    ''' <param name="afterLayer">変更後のレイヤー</param>
    Public Sub syncLayerSet(ByVal afterGroup(,) As String, ByVal afterLayer(,) As String)
        Dim n As Integer
        lvLayer.Items.Clear()

        For group = 0 To UBound(afterGroup)
            For layer = 0 To UBound(afterLayer)
                ' Indexes are compared as uppercase hex strings, so group 2, layer 10 mapped to
                ' "2","B" is listed because "A" differs from "B", while unchanged pairs are
                ' skipped.
                If Hex(group) <> afterGroup(group, layer) Or Hex(layer) <> afterLayer(group, layer) Then
                    lvLayer.Items.Add(Hex(group))
                    n = lvLayer.Items.Count - 1
                    lvLayer.Items(n).SubItems.Add(Hex(layer))
                    lvLayer.Items(n).SubItems.Add(afterGroup(group, layer))
                    lvLayer.Items(n).SubItems.Add(afterLayer(group, layer))
                    ' Stripe parity follows listed rows, not grid position.
                    If (n Mod 2) = 0 Then
                        lvLayer.Items(n).BackColor = backColorSet(0)
                    Else
                        lvLayer.Items(n).BackColor = backColorSet(1)
                    End If
                End If
            Next
        Next
    End Sub

    Private Sub frmLayerList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '位置の決定'
        Me.Left = frmLGChange.Location.X + frmLGChange.Size.Width
        Me.Top = frmLGChange.Location.Y
        '行色の決定'
        backColorSet(0) = Color.White
        backColorSet(1) = Color.PowderBlue
    End Sub
End Class
