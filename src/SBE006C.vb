' Declares the designer half of an input form derived from NCCommonLib.AbsInputForm. It holds the
' form's controls: panels, buttons, text boxes, labels, a tab control with two tab pages, and
' twelve spread grids. It also holds per-game state that is public so other code can set it before
' the form uses it: a game number and date, attacking and defending team numbers, a DataTable, and
' a winning-team string. Dispose frees the component container first and then the base form, in
' that order.
Imports System.Resources
Imports NC.Fx.Windows.Forms
Imports NC.Fx.Windows.Forms.FxSpread
Imports NC.Fx.Windows.Forms.FxSpread.Utils.Extensions
Imports NC.Fx.Windows.Forms.FxSpread.Utils.Data


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SBE006C
    Inherits NCCommonLib.AbsInputForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws,
        ' so the form's own resources are still released.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects must
            ' not be touched, so the container is only disposed on an explicit Dispose call. The
            ' container stays Nothing when no designer component needed one, which the IsNot
            ' Nothing test guards.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Dispose releases the window handle and the child controls, so it runs last,
            ' after the container has been cleared.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so any handler written with a Handles clause
    ''' follows the field. Assigning a new control detaches the handlers from the old instance and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl06 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl09 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnBack As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl07 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnPrint As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents txt01 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl15 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    ''' <summary>
    ''' pnl05 is the only panel typed as a plain System.Windows.Forms.Panel rather than an FxPanel,
    ''' so FxPanel-specific members are not available on it.
    ''' </summary>
    Friend WithEvents pnl05 As System.Windows.Forms.Panel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl02 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl03 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl04 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents pnl04 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents tab01 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btn15 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn14 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn13 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn12 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn11 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents lbl05 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents spd06 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents lbl06 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents spd05 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents lbl07 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents spd04 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents lbl08 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents spd03 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents lbl09 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents spd02 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents spd07 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents btn20 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn17 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn16 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents lbl10 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents spd11 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents lbl11 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents spd10 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents lbl12 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents spd09 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents lbl13 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents spd08 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents lbl14 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents pnl03 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents pnl08 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnDelete As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnModify As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnAdd As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn21 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents txt02 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents btn05 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn04 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn03 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn02 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn19 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn18 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn10 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn09 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn08 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn07 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn06 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents spd12 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents btn22 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents txt03 As NC.Fx.Windows.Forms.FxTextBox


#Region "メンバ変数"

    ''' <summary>
    ''' The transaction is private and has no initializer, so it is Nothing until something in the
    ''' class assigns it; code must not use it before then.
    ''' </summary>
    Private Transaction As NC.Fx.Data.FxTransaction

    ''' <summary>試合No・試合は1トーナメントに1つしかないので、試合No・試合のみ？</summary>
    Public _GameNo As Integer
    ''' <summary>試合日・試合は1トーナメントに1つしかないので、試合No・試合のみ？</summary>
    Public _GameDate As String

    ''' <summary>攻撃チームNo</summary>
    Public _TeamNoS As Integer
    ''' <summary>守備チームNo</summary>
    Public _TeamNoK As Integer

    ''' <summary>速報DT</summary>
    Public _SokuhoDt As DataTable

    ''' <summary>
    ''' Like the fields above it, this is a public field with no initializer, so it stays Nothing
    ''' until a caller sets it. Unlike the Integer fields, which default to 0, reading it before it
    ''' is assigned gives Nothing rather than an empty string.
    ''' </summary>
    Public _Wining_Team As String

#End Region

End Class
