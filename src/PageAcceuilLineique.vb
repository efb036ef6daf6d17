' Sets up a Windows Forms page: the constructor builds its controls through InitializeComponent,
' and Dispose frees the component container before the base form. It holds buttons, picture boxes,
' a print dialog, two print documents, a GDI BitBlt import with a bitmap field, and numeric fields
' for tube dimensions.
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PageAcceuilLineique
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form release its resources even if disposing the
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument

    Dim Fdc As Boolean = False

#Region "wahi2"

    ''' <summary>
    ''' BitBlt copies a block of pixels between device contexts, and dwRop selects the raster
    ''' operation.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    ''' <summary>
    ''' This object is separate from PrintDocument1.
    ''' </summary>
    Private WithEvents PrintDocument As New PrintDocument
    Private memoryImage As Bitmap
#End Region

    Dim plein As Boolean


    Dim ePB, emur, d, Ris, psi As Double ' rayon tube exterieur, épaisseur mur, diametre nominal, rayon tube interieur
    Dim num, dn As Integer
End Class
