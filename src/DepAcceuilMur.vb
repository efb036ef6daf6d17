' Declares the designer-side half of a Windows Forms window: its controls, three public lists of
' Matériau items, a set of flags, two Double results, and printing support made of a
' PrintDocument, a Bitmap field and an imported GDI BitBlt function. None of these fields is read
' or written here; the constructor only builds the controls.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Windows.Forms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form still releases its own resources even if
        ' disposing the component container throws.
        Try
            ' Components are released only on an explicit Dispose call (disposing is True), and
            ' the Nothing check covers a form that never created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox

    Friend WithEvents BT_MOD_LIN As System.Windows.Forms.Button
    Friend WithEvents BT_MOD_PLAF As System.Windows.Forms.Button
    Friend WithEvents BT_MOD_PLANCH As System.Windows.Forms.Button
    Friend WithEvents BT_MOD_MUR As System.Windows.Forms.Button
    Friend WithEvents CBox_LNC As System.Windows.Forms.CheckBox
    Friend WithEvents TB_ResultatU_LNC As System.Windows.Forms.TextBox
    Friend WithEvents PB_tableau As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents BT_retour As System.Windows.Forms.Button
    Friend WithEvents LBL_recalc As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' These lists are Public, so any code holding a reference to the form can replace or change
    ''' them.
    ''' </summary>
    Public _List_Iso_Interm As List(Of Matériau)
    Public _List_StrucPort_Interm As List(Of Matériau)
    Public _List_Habillage_Interm As List(Of Matériau)

    Dim num As Integer
    Dim dn As Integer
    Dim Fdc As Boolean = False

    Dim Dispo As Boolean = True

    ''' <summary>
    ''' The three selection flags start True, while B1 to B9 below start False.
    ''' </summary>
    Dim IsoSelec As Boolean = True
    Dim StrucPortSelec As Boolean = True
    Dim HabillageSelec As Boolean = True


    Dim U As Double
    Dim U_LNC As Double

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
    ''' This print document is separate from PrintDocument1 and is created when the form is
    ''' constructed.
    ''' </summary>
    Private WithEvents PrintDocument As New System.Drawing.Printing.PrintDocument
    Private memoryImage As Bitmap

    ''' <summary>
    ''' Imports GDI's BitBlt, which copies a rectangle of pixels from a source device context to a
    ''' destination one, using the raster operation given in dwRop.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
