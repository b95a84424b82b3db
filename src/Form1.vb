Public Class Form1
    ''' <summary>
    ''' Form-level fields carry results from one button handler to the next. Button1 sets x, S,
    ''' Sogr, tb45 to tb48, psi_b500, psi_b2000, l500 and l2000. Buttons 2 to 5 read those values,
    ''' so Button1 must run first; until then the fields are Nothing. Being Object, all arithmetic
    ''' on them is late-bound.
    ''' </summary>
    Dim rlmax, x, S, Spol, Ssten, Sogr, x_S, V, psi500, psi2000, psi_b500, psi_b2000, ri, l500, l2000 As Object
    Dim tb50, tb49, tb30, tb41, tb44, tb45, tb46, tb38, tb35, tb51, tb47, tb48 As Object
    Dim lsum500, lsum2000, ldop500, ldop2000, logbi, logsi, logm, rtreb500, rtreb2000, rfact500, rfact2000, rdoor500, rdoor2000 As Object
    Dim skobki, rtr_koj_500, rtr_koj_2000, alfa, rtr_koj_500_oblic, rtr_koj_2000_oblic, rtr_koj_500_oblic_fact, rtr_koj_2000_oblic_fact As Object
    Dim dl500, dl2000 As Object


    ''' <summary>
    ''' The two list handlers only retitle the captions for each frequency column; no calculation
    ''' reads the selected frequency.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Label2.Text = "Частота " & ListBox1.SelectedItem & "Гц"
        Label8.Text = "Частота " & ListBox1.SelectedItem & "Гц"
        Label14.Text = "Частота " & ListBox1.SelectedItem & "Гц"
        Label22.Text = "Частота " & ListBox1.SelectedItem & "Гц"
        GroupBox6.Text = "Результаты расчета звукоизоляции для частоты " & ListBox1.SelectedItem & "Гц"
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        Label5.Text = "Частота " & ListBox2.SelectedItem & "Гц"
        Label9.Text = "Частота " & ListBox2.SelectedItem & "Гц"
        Label13.Text = "Частота " & ListBox2.SelectedItem & "Гц"
        Label19.Text = "Частота " & ListBox2.SelectedItem & "Гц"
        GroupBox7.Text = "Результаты расчета звукоизоляции для частоты " & ListBox2.SelectedItem & "Гц"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both boxes are overwritten with fixed values on every click, before they are read back
        ' as tb45 and tb46. Any user entry there is discarded.
        TextBox45.Text = 31300000000
        TextBox46.Text = 2003360000000
        ' Val reads only the leading number and treats '.' as the decimal point. It stops at a
        ' comma or text, so "7,5" gives 7 and a caption such as "мю (табл.6)" gives 0.
        tb51 = Val(TextBox51.Text)
        tb50 = Val(TextBox50.Text)
        tb49 = Val(TextBox49.Text)
        tb48 = Val(TextBox48.Text)
        tb47 = Val(TextBox47.Text)
        tb46 = Val(TextBox46.Text)
        tb45 = Val(TextBox45.Text)
        tb44 = Val(TextBox44.Text)
        tb41 = Val(TextBox41.Text)
        tb38 = Val(TextBox38.Text)
        tb35 = Val(TextBox35.Text)
        tb30 = Val(TextBox30.Text)

        rlmax = tb30 / tb49
        x = tb51
        ' For example, tb50 = 12 gives S = 75.36.
        S = 6.28 * tb50
        Spol = tb44 * tb41
        Ssten = 2 * tb35 * (tb44 + tb41)
        ' The floor area is counted twice, once more for the ceiling. With the defaults 35, 20 and
        ' 9: Spol = 700, Ssten = 990, Sogr = 2390.
        Sogr = Spol + Spol + Ssten
        x_S = x / S
        V = tb44 * tb41 * tb38
        ' This is a power law on tb47. For tb47 = 100, psi500 ≈ 0.0876 and psi_b500 ≈ 0.0035. If
        ' tb47 = 0, both are infinite and l500 becomes Infinity.
        psi500 = 0.4971 * tb47 ^ -0.3771
        psi2000 = 0.4971 * tb48 ^ -0.3771
        psi_b500 = psi500 * 4 / tb47
        psi_b2000 = psi2000 * 4 / tb48
        ri = 5 * tb49

        ' The formula is 10·log10(tb45·(x_S + psi_b500)), rounded to two decimals and stored for
        ' Buttons 3 and 5.
        l500 = 10 * Math.Log10(x_S * tb45 + psi_b500 * tb45)
        l500 = Math.Round(l500, 2)
        TextBox65.Text = l500
        l2000 = 10 * Math.Log10(x_S * tb46 + psi_b2000 * tb46)
        l2000 = Math.Round(l2000, 2)
        TextBox66.Text = l2000
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' This relies on tb45, tb46 and S left by Button1.
        lsum500 = 10 * Math.Log10(tb45)
        lsum2000 = 10 * Math.Log10(tb46)
        ' Val reads the limits as Button5 does, with a decimal comma taken as a point, so an empty
        ' or non-numeric box gives 0.
        ldop500 = Val(TextBox11.Text.Replace(",", "."))
        ldop2000 = Val(TextBox12.Text.Replace(",", "."))
        ' The two box texts are read and multiplied. With the defaults 3 and 4, logbi =
        ' 10·log10(12) ≈ 10.79.
        logbi = 10 * Math.Log10(Val(TextBox36.Text.Replace(",", ".")) * Val(TextBox33.Text.Replace(",", ".")))
        logsi = 10 * Math.Log10(S)
        logm = 4.77

        ' Example: lsum500 = 100, ldop500 = 61 and logbi = 10.79 give 35.98, which rounds to 36.0.
        rtreb500 = lsum500 - ldop500 - logbi + 7.77
        rtreb500 = Math.Round(rtreb500, 1)

        rtreb2000 = lsum2000 - ldop2000 - logbi + 7.77
        rtreb2000 = Math.Round(rtreb2000, 1)
        TextBox52.Text = rtreb500
        TextBox53.Text = rtreb2000

        rfact500 = TextBox54.Text
        rfact2000 = TextBox55.Text
        rdoor500 = TextBox56.Text
        rdoor2000 = TextBox57.Text
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim tb31, tb42 As Double
        tb31 = Val(TextBox31.Text)
        tb42 = Val(TextBox42.Text)

        ' This uses x from Button1. With x = 4 and the defaults 1.7 and 1.4, skobki = 4 / 14.9464
        ' ≈ 0.268.
        skobki = x / (6.28 * tb31 * tb42)

        rtr_koj_500 = l500 + (10 * Math.Log10(skobki + psi_b500)) - Val(TextBox11.Text.Replace(",", ".")) + 5
        rtr_koj_500 = Math.Round(rtr_koj_500, 2)

        rtr_koj_2000 = l2000 + (10 * Math.Log10(skobki + psi_b2000)) - Val(TextBox12.Text.Replace(",", ".")) + 5
        rtr_koj_2000 = Math.Round(rtr_koj_2000, 2)
        TextBox60.Text = rtr_koj_500
        TextBox61.Text = rtr_koj_2000

        ' alfa is each frequency's room constant over itself plus Sogr, as omega in Button4. For
        ' tb47 = 100: 100 / 2490 ≈ 0.040, and 10·log10 gives −13.96, so the lined value comes out
        ' about 13.96 dB higher.
        alfa = tb47 / (tb47 + Sogr)
        rtr_koj_500_oblic = rtr_koj_500 - (10 * Math.Log10(alfa))
        rtr_koj_500_oblic = Math.Round(rtr_koj_500_oblic, 2)

        alfa = tb48 / (tb48 + Sogr)
        rtr_koj_2000_oblic = rtr_koj_2000 - (10 * Math.Log10(alfa))
        rtr_koj_2000_oblic = Math.Round(rtr_koj_2000_oblic, 2)
        TextBox58.Text = rtr_koj_500_oblic
        TextBox59.Text = rtr_koj_2000_oblic

        rtr_koj_500_oblic_fact = TextBox62.Text
        rtr_koj_2000_oblic_fact = TextBox63.Text
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim tb67 As Double
        Dim tb68 As Double
        Dim pokr As Double
        tb67 = Val(TextBox67.Text)
        tb68 = Val(TextBox68.Text)
        pokr = Val(TextBox64.Text.Replace(",", "."))

        Dim d1, d2, omega1, omega2, ed1, ed2, ef1, ef2, alfaf1, alfaf2, bf1, bf2 As Object
        d1 = tb47
        d2 = tb48
        ' d1 and d2 come from tb47 and tb48, so Button1 must have run.
        omega1 = d1 / (d1 + Sogr)
        omega2 = d2 / (d2 + Sogr)
        ' ed covers the unlined share (1 − pokr) of Sogr, and ef covers the lined share pokr.
        ' Their sum over Sogr is the average alfaf.
        ed1 = omega1 * (Sogr * (1 - pokr))
        ed2 = omega2 * (Sogr * (1 - pokr))
        ef1 = tb67 * Sogr * pokr
        ef2 = tb68 * Sogr * pokr
        alfaf1 = (ed1 + ef1) / Sogr
        alfaf2 = (ed2 + ef2) / Sogr
        bf1 = ((ed1 + ef1) / (1 - alfaf1)) / 1000
        bf2 = ((ed2 + ef2) / (1 - alfaf2)) / 1000

        Dim psi1, psi2, psif1, psif2 As Object
        Dim dlob1, dlob2 As Double

        psi1 = 0.4971 * d1 ^ -0.377
        psi2 = 0.4971 * d2 ^ -0.377

        psif1 = 0.4971 * bf1 ^ -0.377
        psif2 = 0.4971 * bf2 ^ -0.377

        ' The two 0.4971 factors cancel, so this reduces to 13.77·log10(bf1/d1). For example,
        ' bf1 = 2·d1 gives about 4.14 dB.
        dlob1 = 10 * Math.Log10(bf1 * psi1 / (d1 * psif1))
        dlob2 = 10 * Math.Log10(bf2 * psi2 / (d2 * psif2))
        dlob1 = Math.Round(dlob1, 2)
        dlob2 = Math.Round(dlob2, 2)

        TextBox69.Text = dlob1
        TextBox70.Text = dlob2
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' This combines Button1's l500 and l2000, the wall and door values typed for Button2, and
        ' the lining gains Button4 wrote to TextBox69 and TextBox70.
        TextBox71.Text = TextBox11.Text
        TextBox72.Text = TextBox12.Text

        TextBox73.Text = TextBox54.Text
        Dim wall500 = Val(TextBox73.Text)
        Dim dlob500 = Val(TextBox69.Text.Replace(",", "."))
        TextBox80.Text = TextBox55.Text
        Dim wall2000 = Val(TextBox80.Text)
        Dim dlob2000 = Val(TextBox70.Text.Replace(",", "."))

        TextBox74.Text = TextBox56.Text
        TextBox75.Text = TextBox69.Text
        TextBox81.Text = TextBox57.Text
        TextBox82.Text = TextBox70.Text

        Dim lwall500, lwall2000, ldoor500, ldoor2000 As Object
        ' Resulting level = l500 − wall value + lining gain. Example: 90 − 40 + 5 = 55.
        lwall500 = l500 - wall500 + dlob500
        TextBox76.Text = lwall500
        lwall2000 = l2000 - wall2000 + dlob2000
        TextBox83.Text = lwall2000

        ' The test is strict, so a result equal to the limit is reported as failing. A decimal
        ' comma in the limit is read as a point, so "61,5" counts as 61.5, as in Button2.
        If lwall500 < Val(TextBox11.Text.Replace(",", ".")) Then
            TextBox77.Text = "Условие выполняется"
            TextBox77.BackColor = Color.Green
        Else
            TextBox77.Text = "Условие не выполняется"
            TextBox77.BackColor = Color.Red
        End If

        If lwall2000 < Val(TextBox12.Text.Replace(",", ".")) Then
            TextBox84.Text = "Условие выполняется"
            TextBox84.BackColor = Color.Green
        Else
            TextBox84.Text = "Условие не выполняется"
            TextBox84.BackColor = Color.Red
        End If

        Dim door500 = Val(TextBox56.Text)
        Dim door2000 = Val(TextBox57.Text)

        ' The door path repeats the wall test, with the door value from TextBox56 in place of the
        ' wall value.
        ldoor500 = l500 - door500 + dlob500
        TextBox78.Text = ldoor500

        If ldoor500 < Val(TextBox11.Text.Replace(",", ".")) Then
            TextBox79.Text = "Условие выполняется"
            TextBox79.BackColor = Color.Green
        Else
            TextBox79.Text = "Условие не выполняется"
            TextBox79.BackColor = Color.Red
        End If

        ldoor2000 = l2000 - door2000 + dlob2000
        TextBox85.Text = ldoor2000

        If ldoor2000 < Val(TextBox12.Text.Replace(",", ".")) Then
            TextBox86.Text = "Условие выполняется"
            TextBox86.BackColor = Color.Green
        Else
            TextBox86.Text = "Условие не выполняется"
            TextBox86.BackColor = Color.Red
        End If
    End Sub
End Class
