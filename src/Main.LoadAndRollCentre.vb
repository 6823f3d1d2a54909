Imports System.Data.SqlServerCe
Imports RCRollCentreV162.RCCarDataSet
Imports System.Math
Partial Friend Class Main
    Inherits System.Windows.Forms.Form

#Region "   Declarations"

#End Region
    Public Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.RrOuterCamberTableAdapter.Fill(Me.RCCarDataSet.RrOuterCamber)
        Me.RrInnerCamberTableAdapter.Fill(Me.RCCarDataSet.RrInnerCamber)
        Me.RrHingePinShimTableAdapter.Fill(Me.RCCarDataSet.RrHingePinShim)
        Me.FrOuterCamberTableAdapter.Fill(Me.RCCarDataSet.FrOuterCamber)
        Me.FrInnerCamberTableAdapter.Fill(Me.RCCarDataSet.FrInnerCamber)
        Me.FrHingePinShimTableAdapter.Fill(Me.RCCarDataSet.FrHingePinShim)
        Me.RrSuspensionTableAdapter.Fill(Me.RCCarDataSet.RrSuspension)
        Me.FrSuspensionTableAdapter.Fill(Me.RCCarDataSet.FrSuspension)
        ' Chassis must be filled before ChassisBindingSource.Current is read below. With an empty
        ' Chassis table Current is Nothing and the lookup throws.
        Me.ChassisTableAdapter.Fill(Me.RCCarDataSet.Chassis)

        Me.Location = New Point(0, 0)
        rbtnFront.Checked = True
        XFormSize = Me.Size.Width
        YFormSize = Me.Size.Height

        booDraw = False : booImage = False : booAnimate = False

        '   Initialise Front Suspension
        ChassID = Me.ChassisBindingSource.Current("ChassisID")
        GetModelSheetValues()
        FrontSuspensionValues()
        tboxFrRHght.Text = FrRideHght
        tboxFrCamber.Text = FrCamb
        tboxFrTWidth.Text = FrTwidth
        tboxFrTDia.Text = FrTDia
        '   Initialise Rear Suspension
        RearSuspensionValues()
        tboxRrRHght.Text = RrRideHght
        tboxRrCamber.Text = RrCamb
        tboxRrTWidth.Text = RrTwidth
        tboxRrTDia.Text = RrTDia
        LinkPosition()

        ' Disposing the image releases its bitmap before the reference is cleared.
        If picboxModel.Image IsNot Nothing Then
            picboxModel.Image.Dispose()
            picboxModel.Image = Nothing
        End If

        tctrlMain.SelectedTab = TabRollCentre

    End Sub

    ''' <summary>
    ''' Parameters and return have no declared type, so they are Object and the arithmetic is
    ''' late-bound, which needs Option Strict Off. Angles come in as degrees and are turned into
    ''' radians with PI / 180.
    ''' </summary>
    Public Function RollCentre(ByVal X1, ByVal Y1, ByVal La, ByVal X2, ByVal Y2, ByVal Lc, ByVal Lk, ByVal Lax, ByVal RHght, ByVal Camb, ByVal TWidth, ByVal TDia)
        'HingeAx[n] Cartesian Coordinate (0,0)  located at inboard end of  HingeAx
        'X1, Y1, La         - coordinates of upper hinge and camber link length (Lc), translated to the wheel end of the hinge pin axis.
        '                   - translated to the HingeAx coordinates 
        'X2, Y2, Lc, Lk     - coordinates of wheel rotation (T) axis within the wheel, translated to the Hingeaxis end origin of the T axis and camber link length (Lc) and
        '                       kingpin length(Lk)
        'Lax, Camb, RHght   - required values from the Model Sheet, 
        'TWidth, Tdia       - track/camber link distance and tyre/wheel diameter for pointing the camber link
        'Y5,X5              - portion of HingeAxis pin length (Lax) between Hinge pin axis at RHght and the camber link to tyre/wheel connection
        '                   - all translated to HingeAxis origin and direction
        'RHght              - translated to HingeAxis Coordinate change is sign as Y5 is the negative of RHght in the HingeAxis coordinate system
        'X6, Y6             - the coordinate intersection of Hingeaxis and the Camberlink axes giving the Roll Centre location (RC)
        'X4, Y4 and X3, Y3  - two intersection points of the camber link and the tyre/wheel circle centred X2, Y2 with radius of Lk
        'R, S and A, B      - the slope and intercept of the camber link axis defined by X4, Y4 and X3, Y3
        'M, C               - the slope and intercept of the hingeaxis along which X6, Y6 resides
        'X7, Y7            - translated to the HingeAxis roll centre (X6, Y6) from the HingeAxis origin to the RC from the car axis (X0,Y0 at left front of car)

        Dim R, A, S, B As Double                    'Cartesian equation constants for the camber axis - x and y intercept and slope of the camber link axis
        Dim M, C As Double                          'Cartesian equation constants for the camber axis - x and y intercept and slope of the wheel rotation axis
        Dim U, V As Double                          'constants for the Roll Centre equation in polynomial form for the solution
        Dim N, Z, K, Q As Double                    'Cartesian equation constants for the roll centre line in car coordinates

        ' With Camb = 0 the sine term vanishes: CarWidth 190, TWidth 170 gives X5 = 10, and TDia
        ' 64, RHght 25 gives Y5 = 32 - 25 = 7.
        X5 = CarWidth / 2 - TWidth / 2.0 - (TDia / 2 * Sin((PI * (-Camb)) / 180))
        Y5 = (TDia / 2 * Cos((PI * (-Camb)) / 180)) - RHght                                             'through the hinge pin
        'hinge axis (line)

        'Camber link axis
        M = Tan((PI * (-Camb)) / 180)                                                                   'slope of hinge axis, & camber angle in radians
        B = Y5 - M * X5
        ' Shifting the intercept by Lax / cos gives a parallel line exactly Lax away at right
        ' angles, since the gap between parallel lines is |B - R| * cos.
        R = B - (Lax / Cos((PI * (-Camb)) / 180))
        'Solution for the Roll Centre
        'circle equation transposed and solving as a quadratic

        U = 1 + M ^ 2
        V = -2 * X1 + 2 * M * R - 2 * M * Y1
        A = X1 ^ 2 + R ^ 2 - 2 * R * Y1 + Y1 ^ 2 - La ^ 2

        Dim X8, X9 As Double

        ' A negative discriminant means the circle never reaches the line. Math.Sqrt then returns
        ' NaN, no exception is raised, and the NaN carries through to the result.
        X8 = (-V + Sqrt(V ^ 2 - 4 * U * A)) / 2 / U
        X9 = (-V - Sqrt(V ^ 2 - 4 * U * A)) / 2 / U

        ' Of the two roots, the one nearer X1 + La is kept.
        If Abs(X8 - (X1 + La)) > Abs(X9 - (X1 + La)) Then
            X4 = X9
        Else
            X4 = X8
        End If

        Y4 = M * X4 + R
        Dim XY(3) As Double
        XY = CircleIntersect(X2, Y2, Lc, X4, Y4, Lk)
        ' A first x of exactly 0 is taken as no intersection, and the function returns 0 instead
        ' of a height.
        If XY(0) = 0 Then
            Return (0)
        End If
        Dim X10, X11, X12, Y10, Y11, Y12 As Double
        X11 = XY(0)
        X12 = XY(1)
        Y11 = XY(2)
        Y12 = XY(3)
        ' Of the two intersections, the one with the larger X is kept.
        If X11 > X12 Then
            X3 = X11
            Y3 = Y11
        Else
            X3 = X12
            Y3 = Y12
        End If
        'so we now have two points on the camber link axis
        R = (Y3 - Y4) / (X3 - X4)                                       'slope = Y/X finite positions
        A = Y4 - R * X4                                                 ' Y intercept of the camber link axis

        ' If both lines have the same slope, M - R is 0 and X6 becomes infinite or NaN.
        X6 = (A - B) / (M - R)                                          '   Roll Centre.X6 and
        Y6 = M * X6 + B                                                 '   RollCentre.Y6

        X7 = CarWidth / 2 - TWidth / 2.0                                'translate to car coordinates
        Y7 = -RHght
        'translate angle and line to car coordinate system
        S = (Y4 - Y1) / (X4 - X1)                                       'transformation of the camber link axis to the car axis
        C = Y4 - S * X4
        N = (Y3 - Y2) / (X3 - X2)
        Z = Y3 - N * X3
        ' X10, Y10 is where the line through points 1 and 4 crosses the line through points 2 and
        ' 3.
        X10 = (C - Z) / (N - S)
        Y10 = N * X10 + Z
        ' The line runs from (X10, Y10) to the point (CarWidth / 2 - TWidth / 2, -RHght). The
        ' result Q is its height at x = 0.
        K = (-RHght - Y10) / (CarWidth / 2 - TWidth / 2.0 - X10)
        Q = Y10 - K * X10

        RollCentre = Q
    End Function
    ''' <summary>
    ''' Repeats the last construction in RollCentre, with the end point (X7b, Y7b) given explicitly,
    ''' so points moved during animation can be reused.
    ''' </summary>
    Public Function AnimateRCentre(ByVal X1b, ByVal Y1b, ByVal X2b, ByVal Y2b, ByVal X3b, ByVal Y3b, ByVal X4b, ByVal Y4b, ByVal X7b, ByVal Y7b)

        Dim R, S, N, Z, X10, Y10 As Double
        R = (Y4b - Y1b) / (X4b - X1b)
        S = Y4b - R * X4b
        N = (Y3b - Y2b) / (X3b - X2b)
        Z = Y3b - N * X3b
        X10 = (S - Z) / (N - R)
        Y10 = N * X10 + Z
        Dim Kb, Qb As Double
        Kb = (Y7b - Y10) / (X7b - X10)
        Qb = Y10 - Kb * X10
        AnimateRCentre = Qb
    End Function

    Private Sub Main_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

    End Sub

End Class
