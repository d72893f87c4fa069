' Declares the designer half of the Calibrations2 form: its timer, labels, panels, buttons, file
' dialogs, check boxes and a multiplier text box, plus form-level state for colors, change and
' save tracking, and a heat profile. It also holds a bitmap and a PrintDocument field beside GDI
' imports that copy pixels from a window's device context. The constructor builds the controls,
' and Dispose releases the component container before the base form.
Option Explicit On 

Imports System.Single
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Calibrations2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Timer_Cal2 As System.Windows.Forms.Timer
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button_Save As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dlgOpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgSaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button_Calibration As System.Windows.Forms.Button
    Friend WithEvents Label_DGM_Cal As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Totalizer As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Modbus_ASCII As System.Windows.Forms.CheckBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Gd_DGM_Index_Multiplier As System.Windows.Forms.TextBox
    Friend WithEvents Button_Print_Screen As System.Windows.Forms.Button
    Friend WithEvents Label_Read_ONLY As System.Windows.Forms.Label

    ''' <summary>
    ''' Both colors are stored as Object, so each holds a boxed Color value.
    ''' </summary>
    Dim oEnabled_Color As Object = Color.White '-1
    Dim oDisabled_Color As Object = Color.Gray

    Dim bCalibaration_Changed As Boolean = False

    Dim b_Saved As Boolean
    Dim iNot_Save_Delay As Integer

    ''' <summary>
    ''' Upper bound 33 in Visual Basic gives 34 elements, indexed 0 through 33.
    ''' </summary>
    Dim iHeat_Profile(33) As Integer

    ''' <summary>
    ''' 13369376 is hexadecimal 00CC0020, the standard GDI raster code for a straight
    ''' source-to-destination copy, passed as dwRop to BitBlt.
    ''' </summary>
    Const SRCCOPY As Int32 = 13369376

    Dim m_PrintBitmap As System.Drawing.Bitmap
    Private WithEvents m_PrintDocument As System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' BitBlt copies a rectangle of pixels from the source device context to the destination one
    ''' and returns False when the copy fails.
    ''' </summary>
    Private Declare Auto Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, _
                                ByVal nXDest As Integer, _
                                ByVal nYDest As Integer, _
                                ByVal nWidth As Integer, _
                                ByVal nHeight As Integer, _
                                ByVal hdcSrc As IntPtr, _
                                ByVal nXSrc As Integer, _
                                ByVal nYSrc As Integer, _
                                ByVal dwRop As Integer) As Boolean

    ''' <summary>
    ''' GetWindowDC returns a device context for the whole window, including title bar and borders,
    ''' not just the client area.
    ''' </summary>
    Private Declare Auto Function GetWindowDC Lib "user32" ( _
            ByVal hwnd As IntPtr) As IntPtr

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when the form owns no container-managed components, so the
            ' check avoids calling Dispose on Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally, so the base form is disposed even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
