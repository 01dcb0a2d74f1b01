' Declares the designer half of the SBE020 input form, which derives from
' NCCommonLib.AbsInputForm: its disposal logic, the controls placed on it and the fields of state
' shared across the class. Every control is a Friend WithEvents field, so any method of the
' partial class can attach handlers with Handles clauses, and other code in the assembly can reach
' the controls. The plain Dim fields at the end are private to the class and carry values between
' its methods: a transaction object, game, team and batter numbers, a new-registration flag and
' two strings.
Imports NC.Fx.Data
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SBE020
    Inherits NCCommonLib.AbsInputForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws,
        ' so the form's own resources are still released.
        Try
            ' The container is only disposed on the disposing = True path, which is the explicit
            ' Dispose call rather than finalization. The IsNot Nothing check covers a form whose
            ' container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call comes last, after this form has released its own container.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that assigning a new instance to one of these fields moves any
    ''' Handles-bound handlers onto the new control.
    ''' </summary>
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents pnl04 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnAdd As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnModify As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxPanel2 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents FxPanel3 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnPre As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnCancel As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents txtConve As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents txtFTeamNM As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents FxLabel11 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txtPTeamScore As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents txtFTeamScore As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents FxLabel2 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txtPTeamNM As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents FxLabel3 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel6 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents btnBatterRecord As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents txtFBatter As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents txtFPitcher As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents FxLabel7 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents GrpBatterRecord As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents FxLabel20 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel19 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents cmbScore As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents cmbResult2 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents cmbResult1 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents FxRadioButton5 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents BtnEXCEL As NC.Fx.Windows.Forms.FxButton
    ''' <summary>
    ''' The three FxSpread grids are separate controls, so each one raises its own events and must
    ''' be handled separately.
    ''' </summary>
    Friend WithEvents spdFBatter As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents spdFPitcher As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents spdResult As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents btnDelete As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtPBatter As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents FxLabel21 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtPPitcher As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents FxLabel22 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents btnAddFBatter As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnDelFBatter As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnAddFPitcher As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnDelFPitcher As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnDelPBatter As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents CMB_PircherOrder As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents FxLabel27 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents btnPull4 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnAdd4 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxLabel18 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txtWild As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents FxLabel29 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents btnDownFBatter As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnUpFBatter As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnDownPBatter As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnUpPBatter As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents Battinggrp As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents rdoBattingTyp4 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rdoBattingTyp3 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rdoBattingTyp2 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rdoBattingTyp1 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rdo02 As NC.Fx.Windows.Forms.FxRadioButton

    ''' <summary>
    ''' FxTransaction resolves through the NC.Fx.Data import at the top of the file. Because it is
    ''' declared with Dim at class level, the field is private and starts as Nothing until some
    ''' method assigns it.
    ''' </summary>
    Dim Transaction As FxTransaction

    ''' <summary>
    ''' These Integer fields are private and start at 0, so any code reading one of them before it
    ''' is set sees 0 rather than an error.
    ''' </summary>
    Dim GameNo As Integer
    Dim FteamNo As Integer
    Dim PteamNo As Integer
    Dim BType As Integer
    Dim BatterRecordNO As Integer
    Dim BatterNum As Integer

    ''' 新規登録か否か
    Dim NewUpdateFlg As Boolean

    ''' <summary>
    ''' These String fields start as Nothing, not as an empty string. Concatenation treats Nothing
    ''' as empty, but calling a String method on them before assignment throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim kaijyo As String
    Dim GameDay As String
End Class
