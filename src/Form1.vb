''' <summary>
''' Computes the floating stability of a rectangular concrete box with a bottom slab, a top slab,
''' outer walls, M and N inner walls and corner fillets. The load case comes from the last checked
''' item in CheckedListBox1: Ballast Load, Fully Load or Eccentric Load. Button4 reads every input
''' box and sums concrete volumes and their moments about the base. From these it finds the draft,
''' centre of gravity, metacentric height GM, restoring moment and roll period, writing the dry case
''' to the "1" boxes and the case with water to depth HeightH1 in every cell to the "2" boxes.
''' Button2 clears results and restores the default inputs; the load labels and WeightW are shown
''' when an item is checked or Button4 runs, and hidden again only by Button2.
''' </summary>
Public Class Form1
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub


    ''' <summary>
    ''' Runs when the list selection changes. It reports the checked load case in a message box and
    ''' reveals its label and the WeightW box; it returns early with no message when nothing is
    ''' checked.
    ''' </summary>
    Private Sub CheckedListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CheckedListBox1.SelectedIndexChanged
        Dim ss As String = ""
        If CheckedListBox1.CheckedItems.Count = 0 Then Exit Sub
        Dim i As Integer
        Dim L As String = ""
        For i = 0 To CheckedListBox1.CheckedItems.Count - 1
            ' ss first collects every checked item, but it is replaced below whenever the last
            ' checked item is one of the three known names. L ends up holding the last checked
            ' item.
            ss = ss + "選定:" + CheckedListBox1.CheckedItems.Item(i).ToString() + vbCrLf
            L = CheckedListBox1.CheckedItems.Item(i).ToString
        Next

        If L = "Ballast Load" Then
            ss = "空載"
            ' The labels are only ever made visible here, so checking several cases in turn leaves
            ' several labels showing until Button2 hides them.
            Label17.Visible = True
            WeightW.Visible = True
        End If
        If L = "Fully Load" Then ss = "滿載" : Label11.Visible = True : WeightW.Visible = True
        If L = "Eccentric Load" Then ss = "偏心載" : Label12.Visible = True : WeightW.Visible = True
        ss = "選定 : " + ss

        MessageBox.Show(ss)
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Resets the form. Unit weights go back to 24 and 10.1, all thicknesses to 0.15 and the angle
    ''' to 5. WeightW becomes "0" so it still parses while hidden, and the second result column is
    ''' made visible again.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Draft1.Text = ""
        PeriodRoll1.Text = ""
        Metacenter1.Text = ""
        Restore1.Text = ""
        Gravity1.Text = ""

        Draft2.Text = ""
        PeriodRoll2.Text = ""
        Metacenter2.Text = ""
        Restore2.Text = ""
        Gravity2.Text = ""

        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, False)
        Next

        HeightH.Text = ""
        widthB.Text = ""
        LenghtL.Text = ""
        gamaRC.Text = "24"
        gamaW.Text = "10.1"
        NumM.Text = ""
        NumN.Text = ""
        Coner.Text = "0.15"
        DepthWall.Text = "0.15"
        DepthOutW.Text = "0.15"
        DepthSlab.Text = "0.15"
        DepthTop.Text = "0.15"
        Angle.Text = "5"
        HeightH1.Text = ""
        WeightW.Text = "0"

        Stable1.Text = ""
        Stable2.Text = ""

        Label17.Visible = False
        Label11.Visible = False
        Label12.Visible = False
        WeightW.Visible = False

        Draft2.Visible = True
        PeriodRoll2.Visible = True
        Metacenter2.Visible = True
        Restore2.Visible = True
        Gravity2.Visible = True
        Stable2.Visible = True
        Label28.Visible = True
        Label34.Visible = True
        Label13.Visible = True
        Label32.Visible = True
        Label14.Visible = True
        Label8.Visible = True
        Label9.Visible = True
    End Sub
    ''' <summary>
    ''' Does the whole calculation in one pass. It parses every box, builds the concrete volume and
    ''' its first moment about the base, then runs one of three load-case blocks, each filling
    ''' column 1 and then column 2.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim pi As Double = Math.PI
        Dim footH As Double, footW As Double, footL As Double, grc As Double, Py As Double, Num_M As Double, Num_N As Double
        Dim tb As Double, gq As Double, t0 As Double, ti As Double, ts As Double, tp As Double, teta As Double, Deep2 As Double, weight As Double
        ' gamaR is the fixed unit weight of the water the box floats in; the unit weight of water
        ' inside the cells is gq, read from gamaW.
        Dim gamaR As Double = 10.1, i As Integer, loadType As Integer
        Dim L As String = ""
        For i = 0 To CheckedListBox1.CheckedItems.Count - 1
            L = CheckedListBox1.CheckedItems.Item(i).ToString
        Next
        If L = "Ballast Load" Then Label17.Visible = True
        If L = "Fully Load" Then Label11.Visible = True
        If L = "Eccentric Load" Then Label12.Visible = True
        ' Double.Parse uses the current culture. A blank or non-numeric box, including the hidden
        ' WeightW, shows a message and nothing is calculated.
        Try
            footH = Double.Parse(HeightH.Text)
            footW = Double.Parse(widthB.Text)
            footL = Double.Parse(LenghtL.Text)
            grc = Double.Parse(gamaRC.Text)
            gq = Double.Parse(gamaW.Text)
            Num_M = Double.Parse(NumM.Text)
            Num_N = Double.Parse(NumN.Text)
            t0 = Double.Parse(Coner.Text)
            ti = Double.Parse(DepthWall.Text)
            ts = Double.Parse(DepthOutW.Text)
            tb = Double.Parse(DepthSlab.Text)
            tp = Double.Parse(DepthTop.Text)
            teta = Double.Parse(Angle.Text)
            Deep2 = Double.Parse(HeightH1.Text)
            weight = Double.Parse(WeightW.Text)
        Catch ex As FormatException
            MessageBox.Show("請在每個輸入欄填入數值")
            Exit Sub
        End Try
        ' When no known item is checked, loadType keeps its Integer default of 0 and the Ballast
        ' Load block runs.
        If L = "Ballast Load" Then loadType = 0
        If L = "Fully Load" Then loadType = 1
        If L = "Eccentric Load" Then loadType = 2
        ' The water-case column is shown only when H1 is not 0.
        For Each c As Control In {Draft2, PeriodRoll2, Metacenter2, Restore2, Gravity2, Stable2, Label28, Label34, Label13, Label32, Label14, Label8, Label9}
            c.Visible = Deep2 <> 0
        Next
        ' dx0 and dy0 are the clear widths of one cell in the width and length directions. For
        ' example, W = 10, ts = ti = 0.15 and N = 2 give (10 - 0.3 - 0.3) / 3 = 3.133.
        Dim dx0 As Double = (footW - 2 * ts - Num_N * ti) / (Num_N + 1)
        Dim dy0 As Double = (footL - 2 * ts - Num_M * ti) / (Num_M + 1)
        ' HeightB is the wall height between the bottom and top slabs.
        Dim HeightB As Double = (footH - tp - tb)
        ' Area1 to Area8 are volumes, not areas. Area1 holds the two full-width end walls, and
        ' Area2 the two side walls between them.
        Dim Area1 As Double = ts * HeightB * footW * 2
        Dim Area2 As Double = ts * HeightB * (footL - 2 * ts) * 2
        ' Area3 holds the M inner walls spanning the width. Area4 holds the N walls running
        ' lengthwise, shortened by the thickness of the M walls they meet.
        Dim Area3 As Double = ti * HeightB * (footW - 2 * ts) * Num_M
        Dim Area4 As Double = ti * HeightB * (footL - 2 * ts - ti * Num_M) * Num_N
        Dim Area5 As Double = tb * footW * footL
        ' Triangular fillets of leg t0 run around the bottom edge of each cell, along a perimeter
        ' of 2*(dx0 + dy0), in all (M+1)*(N+1) cells.
        Dim Area6 As Double = t0 * t0 / 2 * (2 * (dy0 + dx0)) * (Num_M + 1) * (Num_N + 1)
        ' Vertical fillets stand at the four corners of every cell over the wall height.
        Dim Area7 As Double = t0 * t0 / 2 * HeightB * 4 * (Num_M + 1) * (Num_N + 1)
        Dim Area8 As Double = tp * footW * footL
        Dim Area As Double = Area1 + Area2 + Area3 + Area4 + Area5 + Area6 + Area7 + Area8

        ' These are centroid heights above the base. Walls and vertical fillets sit at mid wall
        ' height and bottom fillets at tb + t0/3, a triangle's centroid. The bottom slab sits at
        ' tb/2 and the top slab at footH - tp/2.
        Dim Height1 As Double = tb + HeightB / 2
        Dim Height2 As Double = tb + HeightB / 2
        Dim Height3 As Double = tb + HeightB / 2
        Dim Height4 As Double = tb + HeightB / 2
        Dim Height5 As Double = tb / 2
        Dim Height6 As Double = tb + t0 / 3
        Dim Height7 As Double = tb + HeightB / 2
        Dim Height8 As Double = footH - tp / 2
        ' The volume moments are taken here, before Area1 is reused below as the displaced volume.
        ' Moving these lines after that reuse would corrupt the centre of gravity.
        Dim area_H1 As Double = Area1 * Height1
        Dim area_H2 As Double = Area2 * Height2
        Dim area_H3 As Double = Area3 * Height3
        Dim area_H4 As Double = Area4 * Height4
        Dim area_H5 As Double = Area5 * Height5
        Dim area_H6 As Double = Area6 * Height6
        Dim area_H7 As Double = Area7 * Height7
        Dim area_H8 As Double = Area8 * Height8

        If loadType = 0 Then
            ' The draft is weight over gamaR times plan area. For example, Area = 100, grc = 24
            ' and W = L = 10 give 2400 / 1010 = 2.376.
            Py = (grc * Area) / (gamaR * footW * footL)
            ' For a wall-sided box the centre of buoyancy is at half the draft.
            Dim DepthWater As Double = Py / 2
            ' From here Area1 means displaced volume, used for BM and for the displacement weight
            ' gamaR*Area1.
            Area1 = Py * footW * footL
            Dim Gravity As Double = (area_H1 + area_H2 + area_H3 + area_H4 + area_H5 + area_H6 + area_H7 + area_H8) / Area
            ' momentInert is the waterplane's second moment about the long axis, W^3*L/12, so
            ' MInertia is BM = I/V.
            Dim momentInert As Double = footW * footW * footW * footL / 12
            Dim MInertia As Double = momentInert / Area1
            Dim TG As Double = Gravity - DepthWater
            Dim GM As Double = MInertia - TG
            Dim Restore As Double
            ' teta is in degrees. Up to and including 5 the small-angle moment
            ' GM*sin(teta)*displacement is used.
            If teta <= 5 Then Restore = GM * Math.Sin(teta / 180.0 * pi) * gamaR * Area1
            ' Above 5 degrees a wedge of volume W^2*L*tan/8 moves across a lever of 2W/3, between
            ' the wedge centroids at W/3 each side. Its shift Ms minus BG*sin(teta) gives the
            ' righting lever.
            If teta > 5 Then
                Dim V1 As Double = footW * footW / 8 * Math.Tan(teta / 180 * pi) * footL
                Dim D1 As Double = 2 / 3 * footW
                Dim Ms As Double = V1 * D1 / Area1
                Dim TM As Double = TG * Math.Sin(teta / 180 * pi)
                Restore = (Ms - TM) * gamaR * Area1
            End If

            ' The radius of gyration is sqrt(W^2/12), e.g. 2.887 for W = 10. For GM below zero
            ' Math.Sqrt returns NaN, which is what the period box shows.
            Dim GyaraRadi As Double = Math.Sqrt(momentInert / (footL * footW))
            Dim Period As Double = 2 * pi * (Math.Sqrt(GyaraRadi * GyaraRadi / (9.8 * GM)))

            Draft1.Text = Py.ToString("f2")
            PeriodRoll1.Text = Period.ToString("f2")
            Metacenter1.Text = GM.ToString("f2")
            Restore1.Text = Restore.ToString("f2")
            Gravity1.Text = Gravity.ToString("f2")
            If GM > 0 Then Stable1.Text = "安  定"
            If GM = 0 Then Stable1.Text = "中  立"
            If GM < 0 Then Stable1.Text = "不安定"

            ' The water fills every cell to Deep2, and its centroid is at tb + Deep2/2.
            If Deep2 <> 0 Then
                Dim Area8a As Double = Deep2 * dx0 * dy0 * (Num_M + 1) * (Num_N + 1)
                ' The water weight gq*Area8a joins the concrete weight in the draft.
                Py = (grc * Area + gq * Area8a) / (gamaR * footW * footL)
                DepthWater = Py / 2
                Area1 = Py * footW * footL
                Dim area_H = area_H1 + area_H2 + area_H3 + area_H4 + area_H5 + area_H6 + area_H7 + area_H8
                Dim WaterWeight As Double = gq * dx0 * dy0 * Deep2 * (Num_M + 1) * (Num_N + 1)
                ' The combined centre of gravity weights the concrete moment by grc and the water
                ' by its weight at height tb + Deep2/2.
                Gravity = (area_H * grc + WaterWeight * (Deep2 / 2 + tb)) / (grc * Area + WaterWeight)

                momentInert = footW * footW * footW * footL / 12
                Dim momentInert1 As Double = dx0 * dx0 * dx0 * dy0 / 12
                ' Each cell's free surface, with second moment dx0^3*dy0/12, reduces BM by
                ' (gq/gamaR)*i/V, summed over all cells.
                MInertia = momentInert / Area1 - (gq / gamaR) * (Num_M + 1) * (Num_N + 1) * momentInert1 / Area1
                TG = Gravity - DepthWater
                GM = MInertia - TG

                If teta <= 5 Then Restore = GM * Math.Sin(teta / 180.0 * pi) * gamaR * Area1
                If teta > 5 Then
                    Dim V1 As Double = footW * footW / 8 * Math.Tan(teta / 180 * pi) * footL
                    Dim D1 As Double = 2 / 3 * footW
                    Dim Ms As Double = V1 * D1 / Area1
                    Dim TM As Double = TG * Math.Sin(teta / 180 * pi)
                    Restore = (Ms - TM) * gamaR * Area1
                End If

                GyaraRadi = Math.Sqrt(momentInert / (footL * footW))
                Period = 2 * pi * (Math.Sqrt(GyaraRadi * GyaraRadi / (9.8 * GM)))

            End If
            ' Column 2 is written even when Deep2 is 0; it then repeats the dry values but stays
            ' hidden.
            Draft2.Text = Py.ToString("f2")
            PeriodRoll2.Text = Period.ToString("f2")
            Metacenter2.Text = GM.ToString("f2")
            Restore2.Text = Restore.ToString("f2")
            Gravity2.Text = Gravity.ToString("f2")
            If GM > 0 Then Stable2.Text = "安  定"
            If GM = 0 Then Stable2.Text = "中  立"
            If GM < 0 Then Stable2.Text = "不安定"
        End If

        If loadType = 1 Then
            ' In Fully Load, WeightW is a load per unit plan area, so weight*W*L is added to the
            ' displacement.
            Py = (grc * Area + weight * footW * footL) / (gamaR * footW * footL)
            Dim DepthWater As Double = Py / 2
            Area1 = Py * footW * footL
            Dim momentInert As Double = footW * footW * footW * footL / 12
            ' The deck load's moment is taken at height footH, the top of the box.
            Dim SumStatic1 As Double = grc * (area_H1 + area_H2 + area_H3 + area_H4 + area_H5 + area_H6 + area_H7 + area_H8) + weight * footH * footW * footL
            Dim WeigthSum1 As Double = grc * Area + weight * footW * footL
            Dim Gravity As Double = SumStatic1 / WeigthSum1
            Dim MInertia As Double = momentInert / Area1
            Dim TG As Double = Gravity - DepthWater
            Dim GM As Double = MInertia - TG
            Dim Restore As Double
            If teta <= 5 Then Restore = GM * Math.Sin(teta / 180.0 * pi) * gamaR * Area1
            If teta > 5 Then
                Dim V1 As Double = footW * footW / 8 * Math.Tan(teta / 180 * pi) * footL
                Dim D1 As Double = 2 / 3 * footW
                Dim Ms As Double = V1 * D1 / Area1
                Dim TM As Double = TG * Math.Sin(teta / 180 * pi)
                Restore = (Ms - TM) * gamaR * Area1
            End If

            Dim GyaraRadi As Double = Math.Sqrt(momentInert / (footL * footW))
            Dim Period As Double = 2 * pi * (Math.Sqrt(GyaraRadi * GyaraRadi / (9.8 * GM)))

            Draft1.Text = Py.ToString("f2")
            PeriodRoll1.Text = Period.ToString("f2")
            Metacenter1.Text = GM.ToString("f2")
            Restore1.Text = Restore.ToString("f2")
            Gravity1.Text = Gravity.ToString("f2")
            If GM > 0 Then Stable1.Text = "安  定"
            If GM = 0 Then Stable1.Text = "中  立"
            If GM < 0 Then Stable1.Text = "不安定"

            If Deep2 <> 0 Then
                Dim Area8a As Double = Deep2 * dx0 * dy0 * (Num_M + 1) * (Num_N + 1)
                ' With water, the draft includes concrete, deck load and cell water together.
                Py = (grc * Area + weight * footW * footL + gq * Area8a) / (gamaR * footW * footL)
                DepthWater = Py / 2
                Area1 = Py * footW * footL
                Dim area_H = area_H1 + area_H2 + area_H3 + area_H4 + area_H5 + area_H6 + area_H7 + area_H8
                Dim WaterWeight As Double = gq * dx0 * dy0 * Deep2 * (Num_M + 1) * (Num_N + 1)
                SumStatic1 = area_H * grc + weight * footW * footL * footH + WaterWeight * (Deep2 / 2 + tb)
                Dim WeightSum2 As Double = grc * Area + weight * footW * footL + WaterWeight
                Gravity = SumStatic1 / WeightSum2

                momentInert = footW * footW * footW * footL / 12
                Dim momentInert1 As Double = dx0 * dx0 * dx0 * dy0 / 12
                MInertia = momentInert / Area1 - (gq / gamaR) * (Num_M + 1) * (Num_N + 1) * momentInert1 / Area1
                TG = Gravity - DepthWater
                GM = MInertia - TG

                If teta <= 5 Then Restore = GM * Math.Sin(teta / 180.0 * pi) * gamaR * Area1
                If teta > 5 Then
                    Dim V1 As Double = footW * footW / 8 * Math.Tan(teta / 180 * pi) * footL
                    Dim D1 As Double = 2 / 3 * footW
                    Dim Ms As Double = V1 * D1 / Area1
                    Dim TM As Double = TG * Math.Sin(teta / 180 * pi)
                    Restore = (Ms - TM) * gamaR * Area1
                End If

                GyaraRadi = Math.Sqrt(momentInert / (footL * footW))
                Period = 2 * pi * (Math.Sqrt(GyaraRadi * GyaraRadi / (9.8 * GM)))

            End If
            Draft2.Text = Py.ToString("f2")
            PeriodRoll2.Text = Period.ToString("f2")
            Metacenter2.Text = GM.ToString("f2")
            Restore2.Text = Restore.ToString("f2")
            Gravity2.Text = Gravity.ToString("f2")
            If GM > 0 Then Stable2.Text = "安  定"
            If GM = 0 Then Stable2.Text = "中  立"
            If GM < 0 Then Stable2.Text = "不安定"
        End If


        If loadType = 2 Then
            ' In Eccentric Load the load per unit area covers half the deck, so force is
            ' weight*W*L/2.
            Dim force As Double = weight * footL * footW / 2
            Py = (grc * Area + force) / (gamaR * footW * footL)
            Area1 = Py * footW * footL

            ' This centre of gravity uses the concrete alone; the eccentric force enters only
            ' through the heel equation below.
            Dim Gravity As Double = (area_H1 + area_H2 + area_H3 + area_H4 + area_H5 + area_H6 + area_H7 + area_H8) / Area
            Dim Jx As Double

            ' Jx and Ja are the coefficients of the heel equation. With weight 0, Jx is 0 and the
            ' root below becomes 0/0, so the heel and every later result are NaN.
            Jx = 12 * Py * force * footW / 4
            Dim Ja As Double = (grc * Area + force) * (footW * footW - 12 * Py * (Gravity - Py / 2)) - 12 * Py * force * (footH - Gravity)

            ' ha becomes the tangent of the heel angle, the positive root of Jx*t^2 + Ja*t - Jx = 0.
            Dim ha As Double = Math.Sqrt(Ja * Ja - 4 * Jx * (-Jx))
            ha = (ha - Ja) / (2 * Jx)

            ' Bsita is the equilibrium heel angle in radians.
            Dim Bsita As Double = Math.Atan(ha)
            ' Jx and Ja are reused here: Jx becomes BM*tan(heel), with BM = W^2/(12*Py). Ja
            ' becomes a righting lever at that heel, and dividing it by sin(heel) gives GM.
            Jx = footW * footW / 12 / Py * ha
            Ja = Jx / Math.Cos(Bsita) - (Jx / 2 * ha + Gravity - Py / 2) * Math.Sin(Bsita)
            Dim GM As Double = Ja / Math.Sin(Bsita)
            ' Unlike the other cases, the restoring moment here always uses the small-angle form,
            ' whatever teta is.
            Dim Restore As Double = GM * Math.Sin(teta / 180.0 * pi) * gamaR * Area1

            Dim momentInert As Double = footW * footW * footW * footL / 12
            Dim GyaraRadi As Double = Math.Sqrt(momentInert / (footL * footW))
            Dim Period As Double = 2 * pi * (Math.Sqrt(GyaraRadi * GyaraRadi / (9.8 * GM)))
            Draft1.Text = Py.ToString("f2")
            PeriodRoll1.Text = Period.ToString("f2")
            Metacenter1.Text = GM.ToString("f2")
            Restore1.Text = Restore.ToString("f2")
            Gravity1.Text = Gravity.ToString("f2")
            If GM > 0 Then Stable1.Text = "安  定"
            If GM = 0 Then Stable1.Text = "中  立"
            If GM < 0 Then Stable1.Text = "不安定"

            ' Here column 2 is written only inside this block. When Deep2 is 0 it keeps earlier
            ' values, but it is hidden.
            If Deep2 <> 0 Then
                force = weight * footL * footW / 2
                Dim Area8a As Double = Deep2 * dx0 * dy0 * (Num_M + 1) * (Num_N + 1)
                ' WeightIn is concrete plus cell water. The eccentric force is added separately so
                ' that the heel coefficients can use it.
                Dim WeightIn As Double = grc * Area + gq * Area8a
                Py = (WeightIn + force) / (gamaR * footW * footL)
                Area1 = Py * footW * footL
                Dim area_HH As Double = area_H1 + area_H2 + area_H3 + area_H4 + area_H5 + area_H6 + area_H7 + area_H8
                Dim WaterWeight As Double = gq * dx0 * dy0 * Deep2 * (Num_M + 1) * (Num_N + 1)
                ' As in the dry case, the centre of gravity counts concrete and water but not the
                ' eccentric load.
                Dim SumStatic1 As Double = area_HH * grc + WaterWeight * (Deep2 / 2 + tb)
                Dim WeigthSum1 As Double = grc * Area + WaterWeight
                Gravity = SumStatic1 / WeigthSum1

                Jx = 12 * Py * force * footW / 4
                Ja = (WeightIn + force) * (footW * footW - 12 * Py * (Gravity - Py / 2)) - 12 * Py * force * (footH - Gravity)
                ha = Math.Sqrt(Ja * Ja - 4 * Jx * (-Jx))
                ha = (ha - Ja) / (2 * Jx)
                Bsita = Math.Atan(ha)

                Jx = footW * footW / 12 / Py * ha
                Ja = Jx / Math.Cos(Bsita) - (Jx / 2 * ha + Gravity - Py / 2) * Math.Sin(Bsita)
                GM = Ja / Math.Sin(Bsita)
                Restore = GM * Math.Sin(teta / 180.0 * pi) * gamaR * Area1

                momentInert = footW * footW * footW * footL / 12
                GyaraRadi = Math.Sqrt(momentInert / (footL * footW))
                Period = 2 * pi * (Math.Sqrt(GyaraRadi * GyaraRadi / (9.8 * GM)))
                Draft2.Text = Py.ToString("f2")
                PeriodRoll2.Text = Period.ToString("f2")
                Metacenter2.Text = GM.ToString("f2")
                Restore2.Text = Restore.ToString("f2")
                Gravity2.Text = Gravity.ToString("f2")
                If GM > 0 Then Stable2.Text = "安  定"
                If GM = 0 Then Stable2.Text = "中  立"
                If GM < 0 Then Stable2.Text = "不安定"


            End If
        End If
    End Sub
    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click

    End Sub

    Private Sub TotalForce_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Stable2_TextChanged(sender As Object, e As EventArgs) Handles Stable2.TextChanged

    End Sub

    Private Sub Label18_Click(sender As Object, e As EventArgs) Handles Label18.Click

    End Sub
End Class
