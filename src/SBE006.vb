' Partial designer half of the SBE006 input form, which derives from AbsInputForm: it declares the
' form's labels, text box, panels, buttons and two FxBody sections as WithEvents fields, and holds
' three string fields. Dispose releases the designer's component container before handing off to
' the base form's cleanup.
Imports NC.Fx
Imports NC.Fx.Data
Imports NC.Fx.Windows.Forms.FxSpread
Imports NCCommonLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SBE006
    Inherits NCCommonLib.AbsInputForm

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Dispose still runs if disposing the container throws.
        Try
            ' The container is only disposed on an explicit Dispose call, and only when the
            ' designer actually created it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses on the form bind to these controls' events.
    ''' </summary>
    Friend WithEvents lbl16 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl15 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl12 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl07 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl03 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl27 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt07 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl26 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl21 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl20 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents pnl08 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btn02 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn03 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents Header As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents pnl07 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents FxButton1 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn_SelectDel As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents lblDel As NC.Fx.Windows.Forms.FxLabel

#Region "變數宣告"

    ''' <summary>
    ''' A class-level Dim is Private, so these fields are as private as the field below, and each
    ''' starts as Nothing.
    ''' </summary>
    Dim _MyTeamNO As String

    Dim _OtherTeamEditable As String

#End Region

    Private _spd01_ScrollPosition_GameNo As String
End Class
