' Designer half of an input form derived from AbsInputForm. It declares the form's panels,
' buttons, spread grids, tab pages and combo box as WithEvents fields, together with a transaction
' field, public game and team parameters, and integer location and size values. On disposal it
' releases the designer component container before handing off to the base form. Because the class
' is Partial, every field here is visible to all other parts of the same class.
Imports NCCommonLib.ConstSpreadCommon
Imports NC.Fx.Data

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SBE006B
    Inherits NCCommonLib.AbsInputForm

    'Windowsフォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets methods in any part of this class bind to their events
    ''' through Handles clauses; assigning a new control to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl03 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl04 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl10 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl11 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnBack As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents spd02 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents tab01 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents pnl07 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btn03 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn05 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl06 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn02 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents spd04 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents pnl09 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btn09 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn11 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl08 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btn07 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn08 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl05 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents Header As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents btn06 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn12 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents cmb01 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents btnDelete As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn13 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnInputDajun As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnDispKei As NC.Fx.Windows.Forms.FxButton

    ''' <summary>
    ''' トランザクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Transaction As FxTransaction

    '試合日程データ取得用パラメータ
    Public _GameNo As Integer
    Public _TeamNoS As Integer
    Public _TeamNoK As Integer
    ''' <summary>
    ''' The date is held as a String, so its format is whatever the caller assigns.
    ''' </summary>
    Public _GameDate As String

	''' <summary>
	''' Two X/Y integer pairs; like any Integer field they are 0 until assigned.
	''' </summary>
	Private MOTO_LocationX As Integer
	Private MOTO_LocationY As Integer
	Private HENKO_LocationX As Integer
	Private HENKO_LocationY As Integer

	''' <summary>
	''' Matching width and height pairs, also 0 until assigned.
	''' </summary>
	Private MOTO_SizeX As Integer
	Private MOTO_SizeY As Integer
	Private HENKO_SizeX As Integer
	Private HENKO_SizeY As Integer

    ''' <summary>
    ''' False until some code sets it.
    ''' </summary>
    Private HENKO As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on an explicit Dispose (disposing True) and only if
            ' it was created; a call from the finalizer skips it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
