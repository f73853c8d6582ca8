' Draws the front-left and front-right wheel indicators of the AWD monitor and keeps some AWD
' table pointers and speed labels in step with input. Both paint handlers read
' DEF_AWD.SteeringAngle, a per-wheel slip value and DEF_AWD.SlipScale. Each builds a rotated
' four-corner shape around the centre (40, 45), fills it white, paints the slip share red and
' outlines it in black. The SetTablePointer routines turn a raw pointer into DEF_AWD.Pointer1 to
' Pointer4, setting 0 when no range matches. The miles checkbox reloads the tables before changing
' the speed labels.
Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region



#Region "AWD"

    ''' <summary>
    ''' Paints the front-left wheel. Each fill draws over the earlier ones, so the order is: dark
    ''' bar, white body, red slip share, black outline last so it stays visible.
    ''' </summary>
    Private Sub DBPNL_Awd_Monitor01_FL_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DBPNL_Awd_Monitor01_FL.Paint

        Dim WRadius As Integer
        Dim SlipAngle As Integer
        Dim Alpha1, Alpha2, Alpha3, Alpha4 As Double
        Dim WD As SolidBrush

        Dim Wp1(), Wp2() As System.Drawing.Point 'X,Y Koordinate

        Dim P1, P2, P3, P4, P5, P6 As System.Drawing.Point
        Dim X1, Y1, X2, Y2 As Integer
        Dim W, H As Integer

        ' The dark bar reaches from x=41 to the panel's right side. It is filled first so the
        ' wheel polygon covers the part where they overlap.
        Dim M1 As System.Drawing.SolidBrush = New SolidBrush(SystemColors.ControlDarkDark)
        Dim Rc1 As System.Drawing.Rectangle = New Rectangle(41, 42, 45, 10)
        e.Graphics.FillRectangle(M1, Rc1)

        Dim Pen1 As System.Drawing.Pen

        'Winkel
        WRadius = 40
        ' The corners lie on a circle of radius 40, each 26 degrees off the wheel's axis, so the
        ' shape is a rectangle about 72 by 36 pixels.
        SlipAngle = 26

        X1 = 40 : Y1 = 45

        WD = New SolidBrush(System.Drawing.Color.White)
        ' The corner angles are SteeringAngle plus 26, 154, 206 and 334 degrees, turned into
        ' radians. Steering therefore rotates the whole shape. Screen y grows downward, so
        ' positive angles turn it clockwise.
        Alpha1 = (DEF_AWD.SteeringAngle + SlipAngle) * Math.PI / 180
        Alpha2 = (DEF_AWD.SteeringAngle + 180 - SlipAngle) * Math.PI / 180
        Alpha3 = (DEF_AWD.SteeringAngle + 180 + SlipAngle) * Math.PI / 180
        Alpha4 = (DEF_AWD.SteeringAngle + 360 - SlipAngle) * Math.PI / 180

        ' X1 and Y1 still hold the centre (40, 45) when read here. For a SteeringAngle of 0 the
        ' corners work out to (76,63), (4,63), (4,27) and (76,27). Double results are rounded when
        ' stored into Integer.
        X1 = WRadius * Math.Cos(Alpha1) + X1
        Y1 = WRadius * Math.Sin(Alpha1) + Y1
        X2 = WRadius * Math.Cos(Alpha2) + 40
        Y2 = WRadius * Math.Sin(Alpha2) + 45
        Dim X3 As Integer = WRadius * Math.Cos(Alpha3) + 40
        Dim Y3 As Integer = WRadius * Math.Sin(Alpha3) + 45
        Dim X4 As Integer = WRadius * Math.Cos(Alpha4) + 40
        Dim Y4 As Integer = WRadius * Math.Sin(Alpha4) + 45

        P1 = New System.Drawing.Point(X1, Y1)
        P2 = New System.Drawing.Point(X2, Y2)
        P3 = New System.Drawing.Point(X3, Y3)
        P4 = New System.Drawing.Point(X4, Y4)

        Dim X5 As Integer
        Dim Y5 As Integer
        Dim X6 As Integer
        Dim Y6 As Integer

        ' P1 to P4 run around the rectangle in order, so the polygon does not cross itself.
        Wp1 = New System.Drawing.Point() {P1, P2, P3, P4}
        e.Graphics.FillPolygon(WD, Wp1)

        ' (W, H) is the vector from corner P2 to corner P1, i.e. along the long side. With
        ' steering 0 it is (72, 0).
        W = X1 - X2
        H = Y1 - Y2

        ' Slip moves the edge P1–P4 back along that vector by the fraction Slip/SlipScale. Example
        ' with steering 0 and slip at half the scale: X5 = 76 - 72*0.5 = 40, so the red part
        ' covers x 40 to 76. A slip of 0 gives a flat, empty red shape.
        X5 = X1 - W * DEF_AWD.SlipFL / DEF_AWD.SlipScale
        Y5 = Y1 - H * DEF_AWD.SlipFL / DEF_AWD.SlipScale
        X6 = X4 - W * DEF_AWD.SlipFL / DEF_AWD.SlipScale
        Y6 = Y4 - H * DEF_AWD.SlipFL / DEF_AWD.SlipScale

        P5 = New System.Drawing.Point(X5, Y5)
        P6 = New System.Drawing.Point(X6, Y6)

        ' The red polygon shares corners P1 and P4 with the wheel, so it grows from that edge
        ' toward the P2–P3 side.
        Wp2 = New System.Drawing.Point() {P1, P5, P6, P4}
        WD.Dispose()
        WD = New SolidBrush(System.Drawing.Color.Red)
        e.Graphics.FillPolygon(WD, Wp2)

        ' The outline is drawn last so red fills never hide the wheel edge.
        Pen1 = New Pen(Color.Black, 1)
        e.Graphics.DrawLine(Pen1, X1, Y1, X2, Y2) 'Linkes oberes Rad
        e.Graphics.DrawLine(Pen1, X2, Y2, X3, Y3) 'Linkes oberes Rad
        e.Graphics.DrawLine(Pen1, X3, Y3, X4, Y4) 'Linkes oberes Rad
        e.Graphics.DrawLine(Pen1, X4, Y4, X1, Y1) 'Linkes oberes Rad
        Pen1.Dispose()
        WD.Dispose()
        M1.Dispose()


    End Sub

    ''' <summary>
    ''' Same drawing as the front-left handler, except the dark bar is on the left side (x 0 to 47)
    ''' and the slip comes from DEF_AWD.SlipFR.
    ''' </summary>
    Private Sub DBPNL_Awd_Monitor01_FR_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DBPNL_Awd_Monitor01_FR.Paint

        Dim WRadius As Integer
        Dim SlipAngle As Integer
        Dim Alpha1, Alpha2, Alpha3, Alpha4 As Double
        Dim WD As SolidBrush

        Dim Wp1(), Wp2() As System.Drawing.Point 'X,Y Koordinate

        Dim P1, P2, P3, P4, P5, P6 As System.Drawing.Point
        Dim X1, Y1, X2, Y2 As Integer
        Dim W, H As Integer

        Dim M1 As System.Drawing.SolidBrush = New SolidBrush(SystemColors.ControlDarkDark)
        Dim Rc1 As System.Drawing.Rectangle = New Rectangle(0, 42, 47, 10)
        e.Graphics.FillRectangle(M1, Rc1)


        Dim Pen1 As System.Drawing.Pen

        'Winkel
        WRadius = 40
        SlipAngle = 26

        X1 = 40 : Y1 = 45

        WD = New SolidBrush(System.Drawing.Color.White)
        Alpha1 = (DEF_AWD.SteeringAngle + SlipAngle) * Math.PI / 180
        Alpha2 = (DEF_AWD.SteeringAngle + 180 - SlipAngle) * Math.PI / 180
        Alpha3 = (DEF_AWD.SteeringAngle + 180 + SlipAngle) * Math.PI / 180
        Alpha4 = (DEF_AWD.SteeringAngle + 360 - SlipAngle) * Math.PI / 180

        X1 = WRadius * Math.Cos(Alpha1) + X1
        Y1 = WRadius * Math.Sin(Alpha1) + Y1
        X2 = WRadius * Math.Cos(Alpha2) + 40
        Y2 = WRadius * Math.Sin(Alpha2) + 45
        Dim X3 As Integer = WRadius * Math.Cos(Alpha3) + 40
        Dim Y3 As Integer = WRadius * Math.Sin(Alpha3) + 45
        Dim X4 As Integer = WRadius * Math.Cos(Alpha4) + 40
        Dim Y4 As Integer = WRadius * Math.Sin(Alpha4) + 45

        P1 = New System.Drawing.Point(X1, Y1)
        P2 = New System.Drawing.Point(X2, Y2)
        P3 = New System.Drawing.Point(X3, Y3)
        P4 = New System.Drawing.Point(X4, Y4)

        Dim X5 As Integer
        Dim Y5 As Integer
        Dim X6 As Integer
        Dim Y6 As Integer


        Wp1 = New System.Drawing.Point() {P1, P2, P3, P4}
        e.Graphics.FillPolygon(WD, Wp1)

        W = X1 - X2
        H = Y1 - Y2

        X5 = X1 - W * DEF_AWD.SlipFR / DEF_AWD.SlipScale
        Y5 = Y1 - H * DEF_AWD.SlipFR / DEF_AWD.SlipScale
        X6 = X4 - W * DEF_AWD.SlipFR / DEF_AWD.SlipScale
        Y6 = Y4 - H * DEF_AWD.SlipFR / DEF_AWD.SlipScale

        P5 = New System.Drawing.Point(X5, Y5)
        P6 = New System.Drawing.Point(X6, Y6)

        Wp2 = New System.Drawing.Point() {P1, P5, P6, P4}
        WD.Dispose()
        WD = New SolidBrush(System.Drawing.Color.Red)
        e.Graphics.FillPolygon(WD, Wp2)

        Pen1 = New Pen(Color.Black, 1)
        e.Graphics.DrawLine(Pen1, X1, Y1, X2, Y2)
        e.Graphics.DrawLine(Pen1, X2, Y2, X3, Y3)
        e.Graphics.DrawLine(Pen1, X3, Y3, X4, Y4)
        e.Graphics.DrawLine(Pen1, X4, Y4, X1, Y1)
        Pen1.Dispose()
        WD.Dispose()
        M1.Dispose()

    End Sub


    ''' <summary>
    ''' The two ranges do not overlap, so at most one assignment runs. Example: 100 gives 86 and 300
    ''' gives 260. Anything else, such as 202 to 279, leaves 0.
    ''' </summary>
    Private Sub SetTablePointer1(ByVal pointer As Integer)
        DEF_AWD.Pointer1 = 0
        If pointer > 32 And pointer < 202 Then DEF_AWD.Pointer1 = pointer - 14
        If pointer > 279 And pointer < 364 Then DEF_AWD.Pointer1 = pointer - 40
    End Sub

    ''' <summary>
    ''' Four separate ranges of ten values each map onto consecutive result blocks: 334–343,
    ''' 344–353, 364–373 and 374–383. Example: 15 gives 339 and 125 gives 350. Values outside them
    ''' leave 0.
    ''' </summary>
    Private Sub SetTablePointer2(ByVal pointer As Integer)
        DEF_AWD.Pointer2 = 0
        If pointer > 9 And pointer < 20 Then DEF_AWD.Pointer2 = pointer + 324
        If pointer > 118 And pointer < 129 Then DEF_AWD.Pointer2 = pointer + 225
        If pointer > 29 And pointer < 40 Then DEF_AWD.Pointer2 = pointer + 334
        If pointer > 128 And pointer < 139 Then DEF_AWD.Pointer2 = pointer + 245
    End Sub

    ''' <summary>
    ''' Only 233 to 248 map, to 206 through 221. Everything else yields 0.
    ''' </summary>
    Private Sub SetTablePointer3(ByVal pointer As Integer)
        DEF_AWD.Pointer3 = 0
        If pointer > 232 And pointer < 249 Then DEF_AWD.Pointer3 = pointer - 27
    End Sub

    ''' <summary>
    ''' Both ranges add 344. For example, 55 gives 399 and 75 gives 419. Other values give 0.
    ''' </summary>
    Private Sub SetTablePointer4(ByVal pointer As Integer)
        DEF_AWD.Pointer4 = 0
        If pointer > 49 And pointer < 60 Then DEF_AWD.Pointer4 = pointer + 344
        If pointer > 69 And pointer < 80 Then DEF_AWD.Pointer4 = pointer + 344
    End Sub

    ''' <summary>
    ''' The tables are reloaded before the labels change, so the table view follows the new unit
    ''' setting.
    ''' </summary>
    Private Sub CBX_Awd_Tbc1_Setup_TablesView_ShowMilesPH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.CheckedChanged
        AWD_LoadTables()
        Dim iMax As Integer
        Dim iIncrement As Double
        ' The km/h maximum of 511 and step of 0.01 are divided by MileConvert. With a factor of 2,
        ' the maximum becomes 256 (255.5 rounds to even) and the step becomes 0.005.
        iMax = Math.Round(511 / MileConvert, 0)
        iIncrement = Math.Round(0.01 / MileConvert, 3)
        If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = True Then
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFL.Text = "Speed FL (0; " & iMax & "; " & iIncrement & ") [mph]"
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFR.Text = "Speed FR (0; " & iMax & "; " & iIncrement & ") [mph]"
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRL.Text = "Speed RL (0; " & iMax & "; " & iIncrement & ") [mph]"
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRR.Text = "Speed RR (0; " & iMax & "; " & iIncrement & ") [mph]"
        Else
            ' Unchecked restores the fixed km/h ranges instead of computing them.
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFL.Text = "Speed FL (0; 511; 0.01) [km/h]"
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedFR.Text = "Speed FR(0; 511; 0.01) [km/h]"
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRL.Text = "Speed RL (0; 511; 0.01) [km/h]"
            LBL_Tbc1_Setup1_AWD_InputDataConversion_SpeedRR.Text = "Speed RR (0; 511; 0.01) [km/h]"
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Adds to the debug list only the single RxD_Data entry at the current RxD_Index, not the
    ''' whole buffer.
    ''' </summary>
    Private Sub SerialPort1_DataReceived_Invoke(ByVal sender As Object, ByVal e As EventArgs)
        LSB_Main_Debug_RxD.Items.Add(APL_COM.RxD_Data(APL_COM.RxD_Index))
    End Sub


End Class
