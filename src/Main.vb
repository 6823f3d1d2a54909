' A Windows Forms window whose designer-generated part builds the controls, disposes them, and
' declares the drawing and geometry fields the rest of the class uses. The constructor calls
' InitializeComponent to set up the controls, and Dispose tears down the components container
' before the base form. The fields after the region keep separate front and rear copies of each
' geometry value, with an unprefixed set alongside.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Image
Imports System.Drawing.Imaging
Imports System.Data.SqlClient
Imports RCRollCentreV162.RCCarDataSetTableAdapters


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
#Region " Windows Form Designer generated code "

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In VB, field initializers such as the pens and D run before this body, so they are ready
    ''' before InitializeComponent.
    ''' </summary>
    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Dispose still runs if disposing the container throws.
        Try
            ' The container is disposed only on explicit disposal, and only if it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events.
    ''' </summary>
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents tboxFrTWidth As System.Windows.Forms.TextBox
    Friend WithEvents tboxCamb As System.Windows.Forms.TextBox
    Friend WithEvents tboxTDia As System.Windows.Forms.TextBox
    Friend WithEvents tboxTWidth As System.Windows.Forms.TextBox
    Friend WithEvents tboxRrCamber As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents tboxRrTWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents tboxRrTDia As System.Windows.Forms.TextBox
    Friend WithEvents tboxRrRHght As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents hsbarRear As System.Windows.Forms.HScrollBar
    Friend WithEvents rbtnRrUp As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnRrDown As System.Windows.Forms.RadioButton
    Friend WithEvents btnRrAnimate As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSaveSetup As System.Windows.Forms.Button
    Friend WithEvents btnLoadSetup As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnSetupNotes As System.Windows.Forms.Button

#End Region

    Dim XFormSize, YFormSize As Integer
    Dim XPictSize, YPictSize As Integer
    ''' <summary>
    ''' Public, so other classes can read or replace the notes text directly.
    ''' </summary>
    Public SNotes As String
    ''' <summary>
    ''' Boolean fields start as False until assigned.
    ''' </summary>
    Dim booDraw, booAnimate, booImage As Boolean

    Dim myPen1 As New Pen(Color.Red, 1)     '1 pixel wide red line
    Dim myPen2 As New Pen(Color.Black, 2)  '2 pixel wide black line
    ''' <summary>
    ''' A Pen built from a colour alone has a width of 1.
    ''' </summary>
    Dim myPen3 As New Pen(Color.Black)
    Dim D As Integer = 3
    Dim FrAnimateSpeed, RrAnimateSpeed As Integer
    Dim NewChassID, ChassID As Integer
    ''' <summary>
    ''' These Integer fields all start at 0.
    ''' </summary>
    Dim I, J, K, noFrHPPos, noFrICPos, noFrOCPos, noRrHPPos, noRrICPos, noRrOCPos As Integer
    Dim CarWidth, TDia, Twidth, RideHght, ChassWidth, ChassThk, Camb, ScFact As Single
    Dim FrHPPos, FrICPos, FrOCPos, FrX0, FrY0 As Integer
    Dim FrScFact, RrScFact As Single
    Dim FrRollCentreY, RrRollCentreY As Double
    Dim RrHPPos, RrICPos, RrOCPos, RrX0, RrY0 As Integer
    ''' <summary>
    ''' FrY1a is a scalar Double, separate from the FrY1 array on the next line.
    ''' </summary>
    Dim FrX1, FrY1a, FrX2, FrY2, FrX3, FrY3, FrX4, FrY4, FrX5, FrY5, FrX6, FrY6, FrX7, FrY7, FrX8, FrY8 As Double
    ''' <summary>
    ''' VB upper bounds are inclusive, so FrY1(1, 3) holds 2×4 = 8 values, FrX2Y2(2, 14) holds 3×15
    ''' = 45, and FrX3Y3(2, 7) holds 3×8 = 24. FrRideHght is a plain Double.
    ''' </summary>
    Dim FrY1(1, 3), FrX2Y2(2, 14), FrX3Y3(2, 7), FrRideHght As Double
    Dim RrX1, RrY1a, RrX2, RrY2, RrX3, RrY3, RrX4, RrY4, RrX5, RrY5, RrX6, RrY6, RrX7, RrY7, RrX8, RrY8 As Double
    ''' <summary>
    ''' The rear arrays use the same bounds as the front ones: 8, 45 and 24 elements, and RrRideHght
    ''' is a plain Double.
    ''' </summary>
    Dim RrY1(1, 3), RrX2Y2(2, 14), RrX3Y3(2, 7), RrRideHght As Double
    ''' <summary>
    ''' These unprefixed names exist alongside the Fr and Rr copies.
    ''' </summary>
    Dim X1, Y1, X2, Y2, X3, Y3, X4, Y4, RollCentreY, X5, Y5, X6, Y6, X7, Y7, X8, Y8 As Double
    Dim Larm, LCambLnk, LKing, LAxle As Double
    Dim FrCamb, FrTwidth, FrTDia, FrLArm, FrLCambLnk, FrLAxle, FrLKing, FrCambGain As Single
    Dim RrCamb, RrTwidth, RrTDia, RrLArm, RrLCambLnk, RrLAxle, RrLKing, RrCambGain As Single
    ''' <summary>
    ''' The chassis point and angle values are Doubles and start at 0.
    ''' </summary>
    Dim XChassI, YChassI, XChassO, YChassO, ChassRollAng As Double

End Class
