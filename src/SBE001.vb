' Designer-managed part of the SBE001 input form, derived from NCCommonLib.AbsInputForm, holding
' its disposal logic, its combo box, label and text box fields, and four strings for earlier text
' values.
Option Strict On
Option Explicit On
Imports NCCommonLib.Utility
Imports NC.Fx.Data
Imports System.Data.SqlClient
Imports SoftBallScore.SoftBallDAC
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SBE001
    Inherits NCCommonLib.AbsInputForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally runs base disposal even if disposing the component container throws.
        Try
            ' The components container is disposed only on explicit disposal, not from a
            ' finalizer, and only when it exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive events from these controls, and moves
    ''' those handlers when a field is reassigned.
    ''' </summary>
    Friend WithEvents cmb22 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents FxLabel9 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents cmb21 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents FxLabel8 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel10 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel11 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt011 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents FxLabel7 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel12 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt23 As NC.Fx.Windows.Forms.FxTextBox

    ''' <summary>古いTXT３の値</summary>
    Private _oldTxt03 As String
    ''' <summary>古いTXT９の値</summary>
    Private _oldTxt09 As String
    ''' <summary>古いTXT１１の値</summary>
    Private _oldTxt11 As String
    ''' <summary>古いTXT１２の値</summary>
    Private _oldTxt12 As String

End Class
