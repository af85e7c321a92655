' Designer half of a Windows Form class that declares its combo boxes, labels, file dialogs, menu
' items, timer and text box as WithEvents fields and disposes the designer's component container.
' It also holds fixed-size arrays of controls, colors, strings and numbers, two 16-by-16 string
' tables and the current file name, all shared across the class.
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLGChange
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose (disposing True) and only if
            ' it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new instance to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents cboMojiFont1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMojiFont0 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMojishu9 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMojishu8 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMojishu7 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMojishu6 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMojishu5 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMojishu4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMojishu3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMojishu2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMojishu1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents OFD1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SFD1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewLayer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblSaved As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents mnuViewTouka As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtTouka As System.Windows.Forms.TextBox

    '//前処理
    Dim txtAfterGroup(15) As TextBox
    '//後処理
    Dim txtAfterLayer(15) As TextBox
    ''' <summary>
    ''' VB array bounds are inclusive, so (8) gives 9 elements, indexes 0 to 8, while (9) gives 10
    ''' and (15) gives 16.
    ''' </summary>
    Dim cboAfterColor(8) As ComboBox
    Dim cboAfterMojishu(9) As ComboBox
    Dim cboAfterFont(9) As ComboBox
    Dim lblMojiWidth(9) As Label
    Dim lblMojiHeight(9) As Label
    Dim lblMojiSpace(9) As Label
    Dim lblMojiColor(9) As Label
    '//色数表示
    Dim backColorNum(9) As Color
    Dim foreColorNum(9) As Color
    '//フォント数表示
    Dim canMojiFont(15) As String
    '//縮尺を表示
    Dim shukuShaku(15) As Long
    '//選択した色を配列指定
    Dim backColorSet(8) As Color
    Dim foreColorSet(8) As Color
    '//前操作で開いたファイルのグループ設定を格納
    Dim afterGroup(15, 15) As String
    Dim afterLayer(15, 15) As String
    'タイトルバーに開いているファイル名を表示するため
    Dim currentFileName As String

    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
End Class
