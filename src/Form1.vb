''' <summary>
''' Works out whether a rectangular multi-cell concrete box floats stably, using the sizes, unit
''' weights and heel angle typed into the form. Button4_Click parses every input box, sums the
''' concrete volume from walls, slab and corner fillets, and derives draft, centre of gravity,
''' metacentric height, restoring force and roll period. It writes these to column 1 for the empty
''' box, then recomputes them with water standing at height H1 in every cell for column 2.
''' Button2_Click_1 blanks the results and dimensions, puts defaults back into the unit-weight and
''' thickness boxes, and shows column 2 again. The remaining handlers have empty bodies.
''' </summary>
Public Class Form1
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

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

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Draft1.Text = "" : PeriodRoll1.Text = "" : Metacenter1.Text = "" : Restore1.Text = "" : Gravity1.Text = ""
        Draft2.Text = "" : PeriodRoll2.Text = "" : Metacenter2.Text = "" : Restore2.Text = "" : Gravity2.Text = ""
        ' The dimension boxes are left blank, so pressing Button4 straight after a reset hits the
        ' FormatException message until they are filled in.
        HeightH.Text = "" : widthB.Text = "" : LenghtL.Text = "" : gamaRC.Text = "24" : GamaQ.Text = "10.1" :
        NumM.Text = "" : NumN.Text = "" : Coner.Text = "0.15" : DepthWall.Text = "0.15" : DepthOutW.Text = "0.15" :
        DepthSlab.Text = "0.15" : Angle.Text = "5" : HeightH1.Text = ""
        Stable1.Text = "" : Stable2.Text = ""
        ' A run with H1 = 0 hides column 2, so the reset makes it visible again.
        Draft2.Visible = True : PeriodRoll2.Visible = True : Metacenter2.Visible = True : Restore2.Visible = True : Gravity2.Visible = True : Stable2.Visible = True
        Label28.Visible = True : Label34.Visible = True : Label13.Visible = True : Label32.Visible = True : Label14.Visible = True : Label8.Visible = True : Label9.Visible = True

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim pi As Double = Math.PI  '圓周率PI
        Dim Wt As Double  '牆高 Wt=H-ts (m), height of the walls above the slab
        Dim Draft As Double, GyrationRadius As Double, RollPeriod As Double, GravityAboveBuoyancy As Double, Rrestore As Double
        Dim WedgeSpan As Double, Wref As Double
        Dim CellLength As Double, Zg0 As Double, Zg1 As Double, Zg2 As Double, Zg3 As Double, Zg4 As Double, Zg5 As Double, Zg6 As Double, Zgrav As Double
        Dim CellWidth As Double, VoLup As Double, VoLup1 As Double, Freeboard As Double
        Dim BList As Double, BList1 As Double, BList2 As Double, BList3 As Double, BList4 As Double, BList5 As Double, BList6 As Double,
            BList7 As Double, BList8 As Double, BList9 As Double, BList10 As Double, BList11 As Double, BList12 As Double, BList13 As Double
        Dim BallastWeight As Double, zrefT As Double, ZgBallast As Double
        Dim SubmergedVolume As Double, Mair As Double, MetacentricHeight As Double, WedgeVolume As Double, Momentsub As Double
        Dim Height As Double, Lenght As Double, Width As Double, gRC As Double, gQ As Double, CountM As Double, CountN As Double,
            ConerT As Double, WallT As Double, OutWallT As Double, SlabT As Double, AngleDeg As Double, Heightin As Double,
            BuoyancyHeight As Double
        Dim Iyg As Double, Iyc As Double, Iyc1 As Double


        ' The sea-water unit weight is fixed here; the GamaQ box is read separately as the ballast
        ' unit weight, and its reset default is the same 10.1.
        Wref = 10.1  '海水比重 kN/m^3
        ' Every box needs a number, HeightH1 too (use 0 for no ballast); an empty or non-numeric box
        ' shows a message and nothing is computed.
        Try
            Height = Double.Parse(HeightH.Text)
            Width = Double.Parse(widthB.Text)
            Lenght = Double.Parse(LenghtL.Text)
            gRC = Double.Parse(gamaRC.Text)
            gQ = Double.Parse(GamaQ.Text)
            CountM = Double.Parse(NumM.Text)
            CountN = Double.Parse(NumN.Text)
            ConerT = Double.Parse(Coner.Text)
            WallT = Double.Parse(DepthWall.Text)
            OutWallT = Double.Parse(DepthOutW.Text)
            SlabT = Double.Parse(DepthSlab.Text)
            AngleDeg = Double.Parse(Angle.Text)
            Heightin = Double.Parse(HeightH1.Text)
        Catch ex As FormatException
            MessageBox.Show("請在每一格輸入數字（不加水時 H1 輸入 0）")
            Exit Sub
        End Try
        ' Wt is used as the height of every wall and vertical fillet.
        Wt = Height - SlabT
        ' A ballast height of zero hides the second result column; a run with ballast shows it.
        Draft2.Visible = Heightin <> 0 : PeriodRoll2.Visible = Heightin <> 0 : Metacenter2.Visible = Heightin <> 0 : Restore2.Visible = Heightin <> 0 : Gravity2.Visible = Heightin <> 0 : Stable2.Visible = Heightin <> 0
        Label28.Visible = Heightin <> 0 : Label34.Visible = Heightin <> 0 : Label13.Visible = Heightin <> 0 : Label32.Visible = Heightin <> 0 : Label14.Visible = Heightin <> 0 : Label8.Visible = Heightin <> 0 : Label9.Visible = Heightin <> 0
        ' N inner walls split the width into N+1 equal cells, e.g. B = 10, outer and inner walls
        ' 0.15, N = 2 gives (10 - 0.3 - 0.3) / 3 = 3.133 m.
        CellWidth = (Width - 2 * OutWallT - CountN * WallT) / (CountN + 1)  '單格淨寬(B向)
        CellLength = (Lenght - 2 * OutWallT - CountM * WallT) / (CountM + 1)  '單格淨長(L向)

        ' Both end walls span the full width, so BList1 takes the side walls only between them and
        ' the corner blocks are counted once.
        BList = OutWallT * Wt * Width * 2  '計算外壁橫向
        BList1 = OutWallT * Wt * (Lenght - 2 * OutWallT) * 2 '計算外壁長向
        ' BList3 subtracts the M long partitions from its length so the blocks where partitions
        ' cross are not counted twice.
        BList2 = WallT * Wt * (Width - 2 * OutWallT) * CountM  '長向隔牆-->(N+1)*m(x,L) ty=((m+t)(N+1)+tN)Wt*(B-m)/(N+1)
        BList3 = WallT * Wt * (Lenght - 2 * OutWallT - WallT * CountM) * CountN   '橫向隔牆-->(M+1)*n(工L) tx=((n+t)(M+1)+tm)Wt*(L-2m)/(M+1)
        BList4 = SlabT * Width * Lenght
        ' Each fillet is a right triangle with area ConerT²/2; BList5 runs fillets round the floor
        ' perimeter 2(l + b) of every cell, and BList6 puts four vertical fillets of height Wt in
        ' every cell.
        BList5 = ConerT * ConerT / 2 * (2 * (CellLength + CellWidth)) * (CountM + 1) * (CountN + 1)
        BList6 = ConerT * ConerT / 2 * Wt * 4 * (CountM + 1) * (CountN + 1)
        ' Multiplied by gRC, VoLup gives the self-weight that sets the draft.
        VoLup = BList + BList1 + BList2 + BList3 + BList4 + BList5 + BList6  '排水體積總計

        ' zgo to insert Height  f(x)
        Zg0 = SlabT + (Height - SlabT) / 2  'Z0=(H-tf)/2+tf
        Zg1 = SlabT + (Height - SlabT) / 2
        Zg2 = SlabT + (Height - SlabT) / 2
        Zg3 = SlabT + (Height - SlabT) / 2
        Zg4 = SlabT / 2   'Z2=tf/2
        Zg5 = SlabT + ConerT / 3
        Zg6 = SlabT + (Height - SlabT) / 2

        '排水體積力矩
        BList7 = BList * Zg0
        BList8 = BList1 * Zg1
        BList9 = BList2 * Zg2
        BList10 = BList3 * Zg3
        BList11 = BList4 * Zg4
        BList12 = BList5 * Zg5
        BList13 = BList6 * Zg6

        'CRc=I/(Hsub(L x B)Wref)
        Freeboard = Height - (gRC / Wref) * VoLup / Width / Lenght
        Draft = Height - Freeboard  'tsubs=H-Freeboard
        ' For a rectangular box the centre of buoyancy sits at half the draft.
        BuoyancyHeight = Draft / 2
        SubmergedVolume = Draft * Width * Lenght
        '3.0 平衡安定性基本 Ig Zg  = 1/V[Σ(deltaV*Zg)]
        Zgrav = (BList7 + BList8 + BList9 + BList10 + BList11 + BList12 + BList13) / VoLup
        ' The waterplane's second moment about its long axis, e.g. 10³·20/12 = 1666.7; divided by
        ' 1.19·200 = 237.6 m³ it gives a metacentric radius of about 7.0 m.
        Iyg = Width * Width * Width * Lenght / 12
        ' Dividing by the displaced volume gives the metacentric radius; MetacentricHeight is then
        ' that radius minus the gravity-to-buoyancy distance.
        Iyc = Iyg / SubmergedVolume
        '4.0 假定橫搖時沉箱 t 度 角傾時的 BT與Ro 角傾方向與Zg annoation
        GravityAboveBuoyancy = Zgrav - BuoyancyHeight
        MetacentricHeight = Iyc - GravityAboveBuoyancy
        '安定狀態判定與Ro, tan(0~5°)2022 notation
        If AngleDeg <= 5 Then
            Rrestore = MetacentricHeight * Math.Sin(AngleDeg / 180 * pi) * Wref * SubmergedVolume
        End If
        If AngleDeg > 5 Then
            ' Above 5° the immersed and emerged wedges, each B²/8·tanθ·L, are taken with their
            ' centroids 2/3·B apart to find the shift in buoyancy, and the gravity lever (Zgrav -
            ' BuoyancyHeight)·sinθ is subtracted from it.
            WedgeVolume = Width * Width / 8 * Math.Tan(AngleDeg / 180 * pi) * Lenght
            WedgeSpan = 2 / 3 * Width
            Momentsub = WedgeVolume * WedgeSpan / SubmergedVolume
            Mair = GravityAboveBuoyancy * Math.Sin(AngleDeg / 180 * pi)
            Rrestore = (Momentsub - Mair) * Wref * SubmergedVolume
        End If

        '5.0 横搖固有週期T時定傾高判斷, δ>5 we wi 補充內容 2022

        GyrationRadius = Math.Sqrt(Iyg / (Lenght * Width))  'rk
        ' When MetacentricHeight is negative, Math.Sqrt returns NaN, so an unstable case shows NaN
        ' here.
        RollPeriod = 2 * pi * Math.Sqrt(GyrationRadius * GyrationRadius / (9.8 * MetacentricHeight)) 'TR=2π x(IYG/(5:CS N BTG))開根號 9.8=重力加速度 報告書沒用(um)
        ' Results are shown rounded to two decimals.
        Draft1.Text = Draft.ToString("f2")
        PeriodRoll1.Text = RollPeriod.ToString("f2")
        Metacenter1.Text = MetacentricHeight.ToString("f2")
        Restore1.Text = Rrestore.ToString("f2")
        Gravity1.Text = Zgrav.ToString("f2")
        ' The three tests are independent; a NaN metacentric height matches none of them, so
        ' Stable1 keeps whatever text it had before.
        If MetacentricHeight > 0 Then
            Stable1.Text = "安  定"
        End If
        ' An exact double equality, so neutral only shows when MetacentricHeight computes to exactly
        ' zero.
        If MetacentricHeight = 0 Then
            Stable1.Text = "中  立"
        End If
        If MetacentricHeight < 0 Then Stable1.Text = "不安定"

        ' This block overwrites Draft, SubmergedVolume, Zgrav and MetacentricHeight after column 1
        ' is already written.
        ' With no ballast, column 2 repeats column 1.
        If Heightin <> 0 Then

            ' Ballast fills every one of the (M+1)(N+1) cells to height H1 over its net plan area.
            VoLup1 = Heightin * CellWidth * CellLength * (CountM + 1) * (CountN + 1)  '有加水排水體積 H1*S(Area page6 )

            ' Draft now balances concrete weight plus ballast weight against buoyancy; with the
            ' earlier numbers and 50 m³ of water at 10.1 it rises to (2400 + 505) / 2020 = 1.44 m.
            Draft = (gRC * VoLup + gQ * VoLup1) / (Wref * Width * Lenght) 'Sm=[gIR.NaN.GRC.ΣΓV+γq.NaN.NaN.S(H1-tb)]((γx.L.B)
            BuoyancyHeight = Draft / 2
            SubmergedVolume = Draft * Width * Lenght
            '3.0 平衡安定性基本 Ig Zg  = 1/V[Σ(deltaV*Zg)]
            BallastWeight = gQ * CellWidth * CellLength * Heightin * (CountM + 1) * (CountN + 1)
            ZgBallast = Heightin / 2 + SlabT
            ' zrefT is the concrete volume moment; times gRC it becomes a weight moment so it can
            ' be combined with the ballast weight.
            zrefT = BList7 + BList8 + BList9 + BList10 + BList11 + BList12 + BList13
            ' Gravity centre is weighted by weight, not volume. BallastWeight acts at SlabT + H1/2.
            Zgrav = (zrefT * gRC + BallastWeight * ZgBallast) / (gRC * VoLup + BallastWeight)

            Iyg = Width * Width * Width * Lenght / 12
            ' Each cell's free water surface has inertia b³·l/12 about its own axis; scaled by
            ' gQ/Wref and summed over all cells, it is subtracted from the metacentric radius.
            Iyc1 = CellWidth * CellWidth * CellWidth * CellLength / 12
            Iyc = Iyg / SubmergedVolume - gQ / Wref * (CountM + 1) * (CountN + 1) * Iyc1 / SubmergedVolume
            '4.0 假定橫搖時沉箱Ｔ度 角傾時的 BT與Ro 角傾方向與Zg annoation
            GravityAboveBuoyancy = Zgrav - BuoyancyHeight
            MetacentricHeight = Iyc - GravityAboveBuoyancy
            If AngleDeg <= 5 Then
                Rrestore = MetacentricHeight * Math.Sin(AngleDeg / 180 * pi) * Wref * SubmergedVolume
            End If
            If AngleDeg > 5 Then
                WedgeVolume = Width * Width / 8 * Math.Tan(AngleDeg / 180 * pi) * Lenght
                WedgeSpan = 2 / 3 * Width
                Momentsub = WedgeVolume * WedgeSpan / SubmergedVolume
                Mair = GravityAboveBuoyancy * Math.Sin(AngleDeg / 180 * pi)
                Rrestore = (Momentsub - Mair) * Wref * SubmergedVolume
            End If
            '5.0 横搖固有週期T時定傾高的計算 橫搖週期公式 deltaV  Vwater 2022 notation
            GyrationRadius = Math.Sqrt(Iyg / (Lenght * Width))
            RollPeriod = 2 * pi * Math.Sqrt(GyrationRadius * GyrationRadius / (9.8 * MetacentricHeight)) 'TR=2π x(IYG/(5:CS N BTG))開根號 9.8=重力加速度 報告書沒用(um)
        End If

        ' Column 2 is filled on every run, including runs where it stays hidden.
        Draft2.Text = Draft.ToString("f2")
        PeriodRoll2.Text = RollPeriod.ToString("f2")
        Metacenter2.Text = MetacentricHeight.ToString("f2")
        Restore2.Text = Rrestore.ToString("f2")
        Gravity2.Text = Zgrav.ToString("f2")

        ' Same labelling as column 1; a NaN result leaves Stable2 unchanged.
        If MetacentricHeight > 0 Then
            Stable2.Text = "安  定"
        End If
        If MetacentricHeight = 0 Then
            Stable2.Text = "中  立"
        End If
        If MetacentricHeight < 0 Then
            Stable2.Text = "不安定"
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

    Private Sub HeightH_TextChanged(sender As Object, e As EventArgs) Handles HeightH.TextChanged

    End Sub



    Private Sub Label21_Click(sender As Object, e As EventArgs) Handles Label21.Click

    End Sub

    Private Sub GamaQ_TextChanged(sender As Object, e As EventArgs) Handles GamaQ.TextChanged

    End Sub
End Class
