' Designer-side half of the SBE0201 input form, built on AbsInputForm, declaring its panels,
' buttons, split containers, tabs and spread grids as WithEvents fields and releasing the designer
' component container on disposal. It also holds a transaction object and four private strings for
' the rest of the class.
Imports NC.Fx.Data
Imports NCCommonLib
Imports NC.Fx.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SBE0201
    Inherits NCCommonLib.AbsInputForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is disposed only when disposing is True; it stays Nothing if the designer
            ' created no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally, so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls.
    ''' </summary>
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents pnl04 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnAdd As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnModify As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents FxSpread1 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents FxPanel2 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents FxPanel3 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents FxButton4 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxButton5 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxButton6 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents spd04 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread

    ''' <summary>
    ''' Dim at class level makes this field Private; it stays Nothing until assigned.
    ''' </summary>
    Dim Transaction As FxTransaction
    ''' <summary>
    ''' These four strings start as Nothing.
    ''' </summary>
    Private _oldTxt03 As String
    Private _oldTxt09 As String
    Private _oldTxt11 As String
    Private _oldTxt12 As String
End Class
