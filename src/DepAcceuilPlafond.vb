' A Windows form class that holds ceiling-related material lists, result and state fields,
' printing members and a GDI block-copy import. The constructor calls InitializeComponent, and the
' Dispose override releases the component container. The other members are declared here with
' their starting values only.
Option Strict On
Option Explicit On
Imports Microsoft.Win32.SafeHandles
Imports System.Runtime.InteropServices
Imports System.EventArgs
Imports System.Object
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base form's Dispose run even if disposing the container
        ' throws.
        Try
            ' When disposing is False, the call comes from finalization, so the managed container
            ' is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button_14 As System.Windows.Forms.Button
    Friend WithEvents Button_13 As System.Windows.Forms.Button
    Friend WithEvents Button_12 As System.Windows.Forms.Button
    Friend WithEvents Button_11 As System.Windows.Forms.Button
    Friend WithEvents Button_10 As System.Windows.Forms.Button
    Friend WithEvents PB_6 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_7 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_8 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_9 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_5 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_4 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_tableau As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents CBox_LNC As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TB_ResultatU_LNC As System.Windows.Forms.TextBox
    Friend WithEvents LBL_recalc As System.Windows.Forms.Label

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument

#Region "Declare Variables"

    'listes des matériaux 
    Public _List_Parement_Interm As List(Of Matériau)
    ''' <summary>
    ''' These public lists have no initializer, so they stay Nothing until code outside the form
    ''' assigns them.
    ''' </summary>
    Public _List_Dalle_Interm As List(Of Matériau)
    Public _List_Iso_Interm As List(Of Matériau)
    Public _List_Revet_Interm As List(Of Matériau)

    'Variables sauvegardant les résultats du programme
    Private U As Double
    Private num As Integer
    Private dn As Integer

    ''' <summary>
    ''' Fdc starts False, while Dispo and every Selec flag start True.
    ''' </summary>
    Private Fdc As Boolean = False
    Private Dispo As Boolean = True
    Private ParementSelec As Boolean = True
    Private DalleSelec As Boolean = True
    Private IsoSelec As Boolean = True
    Private RevetSelec As Boolean = True
    ''' <summary>
    ''' Dim at class level declares private fields, so B1 through B9 are private flags that all
    ''' start False.
    ''' </summary>
    Dim B1 As Boolean = False
    Dim B2 As Boolean = False
    Dim B3 As Boolean = False
    Dim B4 As Boolean = False
    Dim B5 As Boolean = False
    Dim B6 As Boolean = False
    Dim B7 As Boolean = False
    Dim B8 As Boolean = False
    Dim B9 As Boolean = False

#End Region

    ''' <summary>
    ''' This print document is created with the form and is separate from PrintDocument1. Because it
    ''' is declared WithEvents, handlers can attach to its events with Handles.
    ''' </summary>
    Private WithEvents PrintDocument As New Printing.PrintDocument
    ''' <summary>
    ''' memoryImage is Nothing until a bitmap is assigned.
    ''' </summary>
    Private memoryImage As Bitmap

    ''' <summary>
    ''' BitBlt copies a block of pixels from the source device context to the destination one, and
    ''' dwRop selects the raster operation used.
    ''' </summary>
    Private Declare Ansi Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    ''' <summary>
    ''' Until InitializeComponent runs, the control fields are Nothing, so it must come before any
    ''' use of them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
