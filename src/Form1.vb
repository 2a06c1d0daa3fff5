' Designer-style form part that frees its component container on disposal and holds drawing state:
' a PictureDraw built with white, a line width of 1, black fore and white fill colours, a pending
' Drawable, three image indexes, a drawing flag and the last X and Y values.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only when disposing is True, and skipped when no
            ' designer components were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base Dispose still runs if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RibbonSeparator17 As System.Windows.Forms.RibbonSeparator
    Friend WithEvents RibbonOrbMenuItem15 As System.Windows.Forms.RibbonOrbMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

#Region "VARIABLES"
    ''' <summary>
    ''' Field initializers like this run before the constructor body, so the picture exists before
    ''' InitializeComponent.
    ''' </summary>
    Private m_Picture As New PictureDraw(Color.White)
    Private m_CurrentLineWidth As Integer = 1
    Private m_CurrentForeColor As Color = Color.Black
    Private m_CurrentFillColor As Color = Color.White
    Private m_NewDrawable As Drawable
    Private m_FirstLineThicknessImage As Integer
    Private m_FirstLineColorImage As Integer
    Private m_FirstFillColorImage As Integer
    Private m_Drawing As Boolean
    Private m_LastX As Integer
    Private m_LastY As Integer
#End Region

    ''' <summary>
    ''' InitializeComponent must run here before the WithEvents fields are used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
