' The rules the diagrams and coefficient charts rest on, with values worked out by hand.
Public Class RegoleTests

    <Fact>
    Sub LimiteOligociclicoELimiteDiGoodmann()
        ' 90 % of what is left of rupture; a negative mean raises it, |σm| >= Rm gives 0.
        Assert.Equal(450.0F, CalcolaLimiteOligociclico(600, 100), 3)
        Assert.Equal(630.0F, CalcolaLimiteOligociclico(600, -100), 3)
        Assert.Equal(0.0F, CalcolaLimiteOligociclico(600, -600))
        ' 300 - 300 · 120 / 600 = 240; -1 for a mean above rupture, -2 for a fatigue limit above it.
        Assert.Equal(240.0F, LimiteFaticaGoodmann(600, 300, 120), 3)
        Assert.Equal(-1.0F, LimiteFaticaGoodmann(600, 300, 700))
        Assert.Equal(-2.0F, LimiteFaticaGoodmann(600, 700, 100))
    End Sub

    <Fact>
    Sub CostantiDiWohlerPerIDuePunti()
        ' 630 MPa at 1000 cycles, 350 at 2·10^6: C = ln(1,8) / ln(2000) = 0,07733,
        ' A = 350 · (2·10^6)^C = 1074,8.
        Dim A, C As Single
        CalcolaCostantiWohler(A, C, 630, 350, 2000000, 1000)
        Assert.Equal(0.07733F, C, 4)
        Assert.Equal(1074.8F, A, 0)
    End Sub

    <Fact>
    Sub AssiLogaritmiciSemilogaritmiciENormali()
        ' Axis 1 to 100 on 100 pixels: 10 is half way on a log axis, 9/99 of it on a linear one.
        ' Semilog is logarithmic in X only; values outside the axis stay on its edge.
        VbAvvioFatica.PuntiAsseX = {1, 100}
        VbAvvioFatica.PuntiAsseY = {1, 100}
        VbAvvioFatica.XGMin = 0 : VbAvvioFatica.XGMax = 100
        VbAvvioFatica.YGMin = 0 : VbAvvioFatica.YGMax = 100
        Assert.Equal(50, VbAvvioFatica.Xcor(10, "L"))
        Assert.Equal(50, VbAvvioFatica.Xcor(10, "S"))
        Assert.Equal(9, VbAvvioFatica.Xcor(10, "N"))
        Assert.Equal(50, VbAvvioFatica.Ycor(10, "L"))
        Assert.Equal(9, VbAvvioFatica.Ycor(10, "S"))
        Assert.Equal(100, VbAvvioFatica.Xcor(1000, "N"))
    End Sub

    <Fact>
    Sub CoefficienteDimensionale()
        ' 1 up to 10 mm, then 1,324 · D^-0,1212; above 200 mm it stays at the 200 mm value.
        Assert.Equal(1.0F, C_D(10))
        Assert.Equal(0.8467F, C_D(40), 3)
        Assert.Equal(0.6966F, C_D(200), 3)
        Assert.Equal(C_D(200), C_D(500))
    End Sub

    <Fact>
    Sub CoefficienteDiRugositaTraLeCurve()
        ' Rm 700: the 1,6 curve gives 0,96915, the 3,2 curve 0,94130; 2,4 lies half way.
        ' Rm below 0 gives 1, a roughness above 160 gives 0.
        Assert.Equal(0.9413F, C_r(700, 3.2), 3)
        Assert.Equal(0.95522F, C_r(700, 2.4), 3)
        Assert.Equal(1.0F, C_r(-1, 3.2))
        Assert.Equal(0.0F, C_r(700, 200))
    End Sub

    <Fact>
    Sub CoefficienteDiSensibilitaTraLeTabelle()
        ' X 1: the 400 row gives 4,37684 / 6,56772 = 0,66642, the 500 row 4,91859 / 6,93864 =
        ' 0,70887; 450 lies half way. Outside 400 to 1400 there is no table: 0.
        Assert.Equal(0.66642F, q_t(1, 400), 3)
        Assert.Equal(0.68764F, q_t(1, 450), 3)
        Assert.Equal(0.0F, q_t(1, 300))
    End Sub

    <Fact>
    Sub CoefficienteDiRiduzioneConFattoriNulliONegativi()
        ' 0,9 · 1 · 0,8 · 1 / 2 = 0,36; a zero or negative factor is taken as 1.
        Dim Lavoro As New ClsDatiLavoro With {.CoeffCd = 0.9, .CoeffCq = 0.8, .CoeffKf = 2}
        Assert.Equal(0.36F, Lavoro.CoefficienteRiduzione, 4)
        Lavoro.CoeffKf = 0
        Lavoro.CoeffCs = -0.5
        Assert.Equal(0.72F, Lavoro.CoefficienteRiduzione, 4)
    End Sub

End Class
