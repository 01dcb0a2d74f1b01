' Partial form class that declares the controls of an input screen built on AbsInputForm, along
' with the screen's state. Besides the panels, buttons, labels, spreads, tabs and combo box, it
' holds a transaction reference, the extraction conditions (game number and date, two team
' numbers, team size) and four batting-order tables. Dispose releases the designer container
' before handing off to the base form.
Imports System.Data.SqlClient
Imports NCCommonLib
Imports NC.Fx.Data
Imports NC.Fx.Io

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SBE006A
    Inherits NCCommonLib.AbsInputForm

    'Framework メソッドを上書きし、指定したコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes MyBase.Dispose run even if disposing the component container throws.
        Try
            ' The container is disposed only on an explicit dispose (disposing True) and only when
            ' it was created. On the finalizer path, managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new instance to a
    ''' field moves its handlers to that instance.
    ''' </summary>
    Friend WithEvents pnl04 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnBack As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl07 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl05 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnPrint As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents tab01 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btn02 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn03 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents spd02 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents spd03 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents spd04 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents btn04 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn05 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents lbl05 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents pnl06 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnDelete As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnModify As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnAdd As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents lbl02 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl06 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl03 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl04 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl08 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl07 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents btnKokunai As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents Cmb001 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents btnKokusai As NC.Fx.Windows.Forms.FxButton

#Region "宣言"
    ''' <summary>
    ''' トランザクションを表します.
    ''' </summary>
    Private Transaction As FxTransaction


    '抽出条件・・・・・・・・・・・
    Public _GameNo As Integer      '大会番号
    ''' <summary>
    ''' The game date is held as text, so its format is whatever the assigning code uses.
    ''' </summary>
    Public _GameDate As String     '大会日
    Public _TeamNoS As Integer     'チームNo（S）
    Public _TeamNoK As Integer     'チームNo（K）
    Public _TeamMaxCnt As Integer  'チーム人数
    ''' <summary>
    ''' A Public Const is implicitly Shared and fixed at 10 at compile time, so every instance sees
    ''' the same count.
    ''' </summary>
    Public Const _SenpatsuNin As Integer = 10 '先発人数

    '打順
    Public _DajyunSSDt As DataTable
    ''' <summary>
    ''' Like the table above, these have no initializer. Each stays Nothing until assigned and must
    ''' be filled before its rows are read.
    ''' </summary>
    Public _DajyunSKDt As DataTable
    Public _DajyunHSDt As DataTable
    Public _DajyunHKDt As DataTable
#End Region

End Class
