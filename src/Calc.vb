Option Strict Off
Option Explicit On
''' <summary>
''' 計算処理: reads savefile into the arrays, computes every section (earth pressure, buckling,
''' N and M, stresses) and the pressure diagram, and writes the results back. Form9, Form10 and
''' GOPRI call it.
''' </summary>
Module Calc

    ''' <summary>
    ''' Reads records 1 to 1100 of savefile into TITLE, ComName and the arrays (record layout of
    ''' Form1.FileA). R(n - 3) holds record n.
    ''' </summary>
    Public Sub DataRead()
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, TITLE, 1)
        FileGet(filenum, ComName, 2)
        For I = 0 To 1097
            FileGet(filenum, R(I), I + 3)
        Next
        FileClose(filenum)
        For I = 0 To 46
            D(I) = R(I)
        Next
        For I = 0 To 9
            For I1 = 0 To 19
                If I <= 6 And I1 <= 2 Then L(I, I1) = R(47 + 3 * I + I1)
                If I <= 4 And I1 <= 4 Then SX(I, I1) = R(77 + 5 * I + I1)
                If I1 <= 9 Then DT(I, I1) = R(107 + 10 * I + I1)
                If I1 <= 9 Then MN(I, I1) = R(967 + 10 * I + I1)
                H(I, I1) = R(237 + 20 * I + I1)
                SL(I, I1) = R(447 + 20 * I + I1)
                AIZ(I, I1) = R(757 + 20 * I + I1)
            Next
            HS(I) = R(217 + I)
            SN(I) = R(727 + I)
        Next
        For I = 0 To 13
            DB(I) = R(667 + I)
        Next
    End Sub

    ''' <summary>
    ''' Writes what KEISAN computed: SL, MN, SN and the design depth H(I, 12).
    ''' </summary>
    Public Sub ResultWrite()
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        For I = 0 To 9
            For I1 = 0 To 19
                FilePut(filenum, SL(I, I1), 450 + 20 * I + I1)
            Next
            For I1 = 0 To 9
                FilePut(filenum, MN(I, I1), 970 + 10 * I + I1)
            Next
            FilePut(filenum, SN(I), 730 + I)
            FilePut(filenum, H(I, 12), 252 + 20 * I)
        Next
        FileClose(filenum)
    End Sub

    ''' <summary>
    ''' 1-based layer that holds depth Z (top &lt; Z &lt;= bottom); below the layers, the last one.
    ''' </summary>
    Public Function LayerOf(ByVal Z As Double) As Integer
        For K As Integer = 0 To D(9) - 1
            If Z <= HS(K) Then Return K + 1
        Next
        Return D(9)
    End Function

    ''' <summary>
    ''' Σγ·(part of each layer above Z); the last layer reaches down without end.
    ''' </summary>
    Public Function SoilWeight(ByVal Z As Double) As Double
        Dim Top As Double = 0
        For K As Integer = 0 To D(9) - 1
            Dim Bottom As Double = If(K = D(9) - 1, Math.Max(Z, HS(K)), HS(K))
            If Z > Top Then SoilWeight += DT(K, 2) * (Math.Min(Z, Bottom) - Top)
            Top = HS(K)
        Next
    End Function

    ''' <summary>
    ''' Vertical stress σv(Z) = q + w + Σγ, with Z capped at 15 m when D(2) = 1.
    ''' </summary>
    Private Function Sigmav(ByVal Z As Double) As Double
        If D(2) = 1 Then Z = Math.Min(Z, 15)
        Return D(5) + D(6) + SoilWeight(Z)
    End Function

    ''' <summary>
    ''' Computes SN, SL, MN and H(I, 12) for sections 0 to D(10) - 1, then the pressure diagram.
    ''' Unused cells are 0.
    ''' </summary>
    Public Sub KEISAN()
        Dim E As Double = If(D(0) = 1, D(20), D(24))
        Dim Rr As Double = D(3) * 500
        For I = 0 To 9
            For I1 = 0 To 19
                SL(I, I1) = 0
                If I1 <= 9 Then MN(I, I1) = 0
            Next
            SN(I) = 0
        Next
        For I = 0 To D(10) - 1
            H(I, 12) = If(D(2) = 1, Math.Min(H(I, 0), 15), H(I, 0))
            SN(I) = LayerOf(H(I, 0))
            SL(I, 17) = SoilWeight(H(I, 12))
            SL(I, 0) = DT(SN(I) - 1, 3) * (SL(I, 17) + D(5) + D(6))
            SL(I, 1) = 2 * E * AIZ(I, 10) / Rr ^ 3
            SL(I, 2) = 3 * E * AIZ(I, 10) / Rr ^ 3 / 1000
            Dim Q As Double = SL(I, 0) / 1000
            SL(I, 3) = Q * Rr
            SL(I, 4) = Q * Rr * 0.01 * Rr / (1 - Q / SL(I, 2))
            If D(0) = 1 Then
                SL(I, 5) = AIZ(I, 12) * SL(I, 3) / (AIZ(I, 0) / 1000)
                SL(I, 6) = AIZ(I, 14) * SL(I, 4) / (AIZ(I, 2) / 1000)
                SL(I, 7) = SL(I, 5) + SL(I, 6)
            Else
                MN(I, 0) = AIZ(I, 12) * SL(I, 3)
                MN(I, 1) = AIZ(I, 14) * SL(I, 4)
                If H(I, 6) = 1 Then
                    BarStress(I, MN(I, 0) * 1000, MN(I, 1) * 1000, 1000, H(I, 5), H(I, 5) - H(I, 8), H(I, 11), D(20) / D(24))
                Else
                    SL(I, 11) = MN(I, 0) / (AIZ(I, 3) / 1000)
                    SL(I, 12) = MN(I, 1) / (AIZ(I, 5) / 1000)
                    SL(I, 13) = SL(I, 11) + SL(I, 12)
                    SL(I, 14) = SL(I, 11) - SL(I, 12)
                End If
            End If
            If H(I, 2) = 1 Then
                SL(I, 8) = AIZ(I, 13) * SL(I, 3) / (AIZ(I, 6) / (H(I, 4) * 1000))
                SL(I, 9) = AIZ(I, 15) * SL(I, 4) / (AIZ(I, 8) / (H(I, 4) * 1000))
                SL(I, 10) = SL(I, 8) + SL(I, 9)
            End If
        Next
        DOATUCALC()
    End Sub

    ''' <summary>
    ''' SL(K, 13) = σc and SL(K, 14) = σs (tension positive) of section K: a B × Hh rectangle with
    ''' one bar layer As at depth Dd under axial compression N and moment M, by the
    ''' allowable-stress method with modular ratio Nn: the whole transformed section while it stays
    ''' in compression, else the cracked section whose neutral axis X solves
    ''' B/6·X³ + B/2·(Es - Dd)·X² + Nn·As·Es·X - Nn·As·Es·Dd = 0, Es = M/N + Dd - Hh/2.
    ''' </summary>
    Private Sub BarStress(ByVal K As Integer, ByVal N As Double, ByVal M As Double, ByVal B As Double, ByVal Hh As Double, ByVal Dd As Double, ByVal As_ As Double, ByVal Nn As Double)
        Dim Ae As Double = B * Hh + Nn * As_
        Dim Yg As Double = (B * Hh ^ 2 / 2 + Nn * As_ * Dd) / Ae
        Dim Ie As Double = B * Hh ^ 3 / 12 + B * Hh * (Hh / 2 - Yg) ^ 2 + Nn * As_ * (Dd - Yg) ^ 2
        Dim Mg As Double = M + N * (Yg - Hh / 2)
        If N / Ae - Mg * (Hh - Yg) / Ie >= 0 Then
            SL(K, 13) = N / Ae + Mg * Yg / Ie
            SL(K, 14) = Nn * (Mg * (Dd - Yg) / Ie - N / Ae)
            Exit Sub
        End If
        Dim Es As Double = M / N + Dd - Hh / 2
        Dim Lo As Double = 0, Hi As Double = Hh, X As Double
        For Halving As Integer = 1 To 100
            X = (Lo + Hi) / 2
            If B / 6 * X ^ 3 + B / 2 * (Es - Dd) * X ^ 2 + Nn * As_ * Es * X - Nn * As_ * Es * Dd > 0 Then Hi = X Else Lo = X
        Next
        SL(K, 13) = N / (B * X / 2 - Nn * As_ * (Dd - X) / X)
        SL(K, 14) = Nn * SL(K, 13) * (Dd - X) / X
    End Sub

    ''' <summary>
    ''' Pressure diagram values, not stored in the file: SN(10) the layer that holds the shaft
    ''' bottom, L11 the depth of all layers, HS(10) the layer that holds 15 m (D(2) = 1 and a
    ''' bottom below 15 m, else 0) and DOATU(i, 0..2) = σv at the top, at 15 m and at the bottom
    ''' of layer i (the shaft bottom for the last one); rows below the shaft bottom are 0.
    ''' </summary>
    Public Sub DOATUCALC()
        Dim Lb As Double = D(4) - (D(8) - D(7))
        SN(10) = LayerOf(Lb)
        L11 = 0
        For K As Integer = 0 To D(9) - 1
            L11 += DT(K, 0)
        Next
        HS(10) = If(D(2) = 1 And Lb > 15, LayerOf(15), 0)
        For K As Integer = 0 To 10
            For I1 = 0 To 2
                DOATU(K, I1) = 0
            Next
            If K < SN(10) Then
                DOATU(K, 0) = Sigmav(If(K = 0, 0, HS(K - 1)))
                DOATU(K, 2) = Sigmav(If(K = SN(10) - 1, Lb, HS(K)))
                If K = HS(10) - 1 Then DOATU(K, 1) = Sigmav(15)
            End If
        Next
    End Sub

End Module
