' Holds the designer-managed part of a Windows Forms form: its child controls, disposal of its
' component container, and state kept for the life of the form. Controls are declared WithEvents
' so that methods with Handles clauses can bind to their events. Five public material lists,
' selection flags, a print document and a bitmap with a GDI BitBlt import sit beside the controls.
' Every control field is Nothing until the constructor's InitializeComponent call builds it.
Option Strict On
Option Explicit On
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.Vb6
Imports System.Drawing.Printing.PrintDocument

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form's disposal run even if disposing the container throws.
        Try
            ' The container is freed only on explicit disposal, and it stays Nothing when the form
            ' owns no designer components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Friend WithEvents BT_MOD_LIN As System.Windows.Forms.Button
    Friend WithEvents BT_MOD_PLAF As System.Windows.Forms.Button
    Friend WithEvents BT_MOD_PLANCH As System.Windows.Forms.Button
    Friend WithEvents BT_MOD_MUR As System.Windows.Forms.Button
    Friend WithEvents CB_choix_config As System.Windows.Forms.ComboBox
    Friend WithEvents LB_emur_unit As System.Windows.Forms.Label
    Friend WithEvents LB_box2_unit As System.Windows.Forms.Label
    Friend WithEvents LB_box1_unit As System.Windows.Forms.Label
    Friend WithEvents LB_emur As System.Windows.Forms.Label
    Friend WithEvents LB_box2 As System.Windows.Forms.Label
    Friend WithEvents LB_box1 As System.Windows.Forms.Label
    Friend WithEvents CB_HIVER_ETE As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TB_Box2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Box1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Emur As System.Windows.Forms.TextBox
    Friend WithEvents PB_tableau As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents BT_retour As System.Windows.Forms.Button
    Friend WithEvents LBL_recalc As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' These lists are not created here, so each is Nothing until some code assigns it.
    ''' </summary>
    Public _List_Chape_Interm As List(Of Matériau)
    Public _List_Sol_Interm As List(Of Matériau)
    Public _List_Dalle_Interm As List(Of Matériau)
    Public _List_Iso_Interm As List(Of Matériau)
    Public _List_Revet_Interm As List(Of Matériau)

    Dim num, dn As Integer


    ''' <summary>
    ''' Fdc starts False, while Dispo and the five Selec flags start True.
    ''' </summary>
    Dim Fdc As Boolean = False
    Dim Dispo As Boolean = True
    Dim ChapeSelec As Boolean = True
    Dim DalleSelec As Boolean = True
    Dim IsoSelec As Boolean = True
    Dim RevetSelec As Boolean = True
    Dim SolSelec As Boolean = True
    Dim U As Double

    ''' <summary>
    ''' All nine flags start False.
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

    ''' <summary>
    ''' This object is separate from PrintDocument1, and it is created with the form so its events
    ''' can be handled at once.
    ''' </summary>
    Private WithEvents PrintDocument As New Printing.PrintDocument
    Private memoryImage As Bitmap
    ''' <summary>
    ''' The GDI import copies a block of pixels from one device context to another, using the raster
    ''' operation given in dwRop.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, _
                                     ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, _
                                     ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    ''' <summary>
    ''' InitializeComponent must run first, before any code touches the control fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
