' Declares the controls, disposal and Win32 message interop for a form built on the shared
' input-form base class, plus fields for a service, a data table and a transaction. Dispose
' releases designer components before the base form cleans up. Two SendMessage overloads and
' SendMessageTimeout are declared here. These are callable by any code in the same partial class.
Imports NC.Fx.Data
Imports NC.Fx.Windows.Forms
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ScoreMenu
    Inherits NCCommonLib.AbsInputForm

    'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer leaves components as Nothing when the form holds no non-visual components,
        ' so the null check guards that case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs even when disposing is False so the base form always finishes its own cleanup.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in this partial class attach to these controls through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents btn07 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxPanelTOP As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents lbl17 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl16 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl15 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl14 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl13 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl12 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl11 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl10 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblshiaisu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblsensyusu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblteamsu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblshinpansu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblkaijyosu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblkiteiininng As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblkiteidasekisu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblkiteisiaisu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblTaikaimei As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl08 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl09 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl07 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl06 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl05 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl04 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl03 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl02 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents PanelDATA As System.Windows.Forms.Panel
    Friend WithEvents btn11 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn10 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxLabel3 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel13 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel14 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel15 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel16 As NC.Fx.Windows.Forms.FxLabel

    ''' <summary>
    ''' Passed as fuFlags; zero asks SendMessageTimeout for no special blocking or abort behaviour.
    ''' </summary>
    Public Const SMTO_NORMAL As Integer = &H0

    ''' <summary>
    ''' With no CharSet given, the string lParam is marshalled as ANSI.
    ''' </summary>
    <DllImport("User32.dll", EntryPoint:="SendMessageTimeout")> _
    Private Shared Function SendMessageTimeout(ByVal hWnd As IntPtr, ByVal msg As Integer, _
             ByVal wParam As Integer, ByVal lParam As String, _
              ByVal fuFlags As Integer, ByVal uTimeout As Integer, _
             ByRef lpdwResult As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' This field and WM_SETTINGCHANGE start as IntPtr.Zero and 0 until code assigns them.
    ''' </summary>
    Private HWND_BROADCAST As IntPtr
    Private WM_SETTINGCHANGE As Integer
    Public dwReturnValue As Integer

    'グローバル変数の型宣言

    Declare Auto Function SendMessage Lib "user32.dll" ( _
    ByVal hwnd As IntPtr, _
    ByVal wMsg As Integer, _
    ByVal wParam As Integer, _
    ByVal lParam As String _
    ) As IntPtr

    ''' <summary>
    ''' Shares its name with the Declare above; Visual Basic picks between them by whether lParam is
    ''' a String or an Integer.
    ''' </summary>
    <DllImport("User32.dll", EntryPoint:="SendMessage")> _
    Private Shared Function SendMessage(ByVal hwnd As IntPtr, ByVal wMsg As Integer, _
    ByVal wParam As Integer, ByVal lParam As Integer) As Long
    End Function

    Private Const Regkey_Name As String = "Environment"


    Private _SBR016Service As SBR016Service

    Private _TaikaimeiData As DataTable

    ''' <summary>
    ''' A class-level Dim is Private, and this transaction object is created once with each form
    ''' instance.
    ''' </summary>
    Dim Transaction As New FxTransaction
End Class
