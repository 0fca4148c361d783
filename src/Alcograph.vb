' Plots a twelve-hour curve of an estimated g/l level from a body weight, a sex choice and up to
' five drinks, each picked as a time slot, a volume and a drink type. Every input handler only
' sets the flag c to 1, and Timer1_Tick polls that flag, calls graph and clears it, so redraws
' happen on timer ticks rather than in the handlers. graph draws the axes, reads numbers back out
' of the combo box texts at fixed character positions, adds each drink into an hourly array,
' subtracts for meals, carries the level forward hour by hour and draws the line. Because parsing
' depends on the exact item strings added in Alcograph_Load, changing an item's spacing or width
' changes the numbers read.
Imports System.Drawing
Public Class Alcograph
    ''' <summary>
    ''' c is the redraw flag set by the input handlers and cleared by Timer1_Tick; f is pixels per
    ''' drawing unit; debut is the first plotted hour, 1 to 12; vpoid is the weight in kg; ii is an
    ''' hour index wrapped into 1 to 12.
    ''' </summary>
    Public c, f, debut, vpoid, ii As Integer
    ''' <summary>
    ''' coef is set from the sex buttons and divides into each drink's amount; c1 and c2 are hour
    ''' indexes, and in the final segment c2 briefly holds a level instead.
    ''' </summary>
    Public coef, c1, c2 As Double
    ''' <summary>
    ''' Drawing surface taken once when the form is built; graph paints straight onto it rather than
    ''' in a Paint handler.
    ''' </summary>
    Private g As Graphics = Me.CreateGraphics
    Private Sub Alcograph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All drawing coordinates are in a grid 240 units wide scaled by f; a 1920-pixel working
        ' area gives f = 8, and the Double quotient is rounded on assignment to Integer, so 1366 /
        ' 240 = 5.69 is stored as 6.
        f = Screen.PrimaryScreen.WorkingArea.Width / 240

        ' graph reads the first three characters as kilograms, so " 40 Kg" gives 40 and "100 Kg"
        ' gives 100; the leading space keeps the number in those three characters.
        poid.Items.Add(" 40 Kg")
        poid.Items.Add(" 50 Kg")
        poid.Items.Add(" 60 Kg")
        poid.Items.Add(" 70 Kg")
        poid.Items.Add(" 80 Kg")
        poid.Items.Add(" 90 Kg")
        poid.Items.Add("100 Kg")
        poid.Items.Add("110 Kg")
        poid.Items.Add("120 Kg")
        poid.Items.Add("130 Kg")
        poid.Items.Add("140 Kg")

        ' graph reads characters 1-2 as the slot's start hour and characters 6-7 as its end hour:
        ' "12 à  1h" gives 12 and 1, " 9 à 10h" gives 9 and 10. The double space before one-digit
        ' end hours keeps them in characters 6-7.
        heure1.Items.Add("12 à  1h")
        heure1.Items.Add(" 1 à  2h")
        heure1.Items.Add(" 2 à  3h")
        heure1.Items.Add(" 3 à  4h")
        heure1.Items.Add(" 4 à  5h")
        heure1.Items.Add(" 5 à  6h")
        heure1.Items.Add(" 6 à  7h")
        heure1.Items.Add(" 7 à  8h")
        heure1.Items.Add(" 8 à  9h")
        heure1.Items.Add(" 9 à 10h")
        heure1.Items.Add("10 à 11h")
        heure1.Items.Add("11 à 12h")

        heure2.Items.Add("12 à  1h")
        heure2.Items.Add(" 1 à  2h")
        heure2.Items.Add(" 2 à  3h")
        heure2.Items.Add(" 3 à  4h")
        heure2.Items.Add(" 4 à  5h")
        heure2.Items.Add(" 5 à  6h")
        heure2.Items.Add(" 6 à  7h")
        heure2.Items.Add(" 7 à  8h")
        heure2.Items.Add(" 8 à  9h")
        heure2.Items.Add(" 9 à 10h")
        heure2.Items.Add("10 à 11h")
        heure2.Items.Add("11 à 12h")

        heure3.Items.Add("12 à  1h")
        heure3.Items.Add(" 1 à  2h")
        heure3.Items.Add(" 2 à  3h")
        heure3.Items.Add(" 3 à  4h")
        heure3.Items.Add(" 4 à  5h")
        heure3.Items.Add(" 5 à  6h")
        heure3.Items.Add(" 6 à  7h")
        heure3.Items.Add(" 7 à  8h")
        heure3.Items.Add(" 8 à  9h")
        heure3.Items.Add(" 9 à 10h")
        heure3.Items.Add("10 à 11h")
        heure3.Items.Add("11 à 12h")

        heure4.Items.Add("12 à  1h")
        heure4.Items.Add(" 1 à  2h")
        heure4.Items.Add(" 2 à  3h")
        heure4.Items.Add(" 3 à  4h")
        heure4.Items.Add(" 4 à  5h")
        heure4.Items.Add(" 5 à  6h")
        heure4.Items.Add(" 6 à  7h")
        heure4.Items.Add(" 7 à  8h")
        heure4.Items.Add(" 8 à  9h")
        heure4.Items.Add(" 9 à 10h")
        heure4.Items.Add("10 à 11h")
        heure4.Items.Add("11 à 12h")

        heure5.Items.Add("12 à  1h")
        heure5.Items.Add(" 1 à  2h")
        heure5.Items.Add(" 2 à  3h")
        heure5.Items.Add(" 3 à  4h")
        heure5.Items.Add(" 4 à  5h")
        heure5.Items.Add(" 5 à  6h")
        heure5.Items.Add(" 6 à  7h")
        heure5.Items.Add(" 7 à  8h")
        heure5.Items.Add(" 8 à  9h")
        heure5.Items.Add(" 9 à 10h")
        heure5.Items.Add("10 à 11h")
        heure5.Items.Add("11 à 12h")

        ' Characters 1-2 are read as centilitres, so " 2 cl" gives 2 and "25 cl" gives 25.
        vol1.Items.Add(" 2 cl")
        vol1.Items.Add(" 4 cl")
        vol1.Items.Add(" 6 cl")
        vol1.Items.Add("12 cl")
        vol1.Items.Add("25 cl")
        vol1.Items.Add("33 cl")
        vol1.Items.Add("50 cl")
        vol1.Items.Add("66 cl")
        vol1.Items.Add("75 cl")
        vol1.Items.Add("99 cl")

        vol2.Items.Add(" 2 cl")
        vol2.Items.Add(" 4 cl")
        vol2.Items.Add(" 6 cl")
        vol2.Items.Add("12 cl")
        vol2.Items.Add("25 cl")
        vol2.Items.Add("33 cl")
        vol2.Items.Add("50 cl")
        vol2.Items.Add("66 cl")
        vol2.Items.Add("75 cl")
        vol2.Items.Add("99 cl")

        vol3.Items.Add(" 2 cl")
        vol3.Items.Add(" 4 cl")
        vol3.Items.Add(" 6 cl")
        vol3.Items.Add("12 cl")
        vol3.Items.Add("25 cl")
        vol3.Items.Add("33 cl")
        vol3.Items.Add("50 cl")
        vol3.Items.Add("66 cl")
        vol3.Items.Add("75 cl")
        vol3.Items.Add("99 cl")

        vol4.Items.Add(" 2 cl")
        vol4.Items.Add(" 4 cl")
        vol4.Items.Add(" 6 cl")
        vol4.Items.Add("12 cl")
        vol4.Items.Add("25 cl")
        vol4.Items.Add("33 cl")
        vol4.Items.Add("50 cl")
        vol4.Items.Add("66 cl")
        vol4.Items.Add("75 cl")
        vol4.Items.Add("99 cl")

        vol5.Items.Add(" 2 cl")
        vol5.Items.Add(" 4 cl")
        vol5.Items.Add(" 6 cl")
        vol5.Items.Add("12 cl")
        vol5.Items.Add("25 cl")
        vol5.Items.Add("33 cl")
        vol5.Items.Add("50 cl")
        vol5.Items.Add("66 cl")
        vol5.Items.Add("75 cl")
        vol5.Items.Add("99 cl")

        ' Characters 10-11 are read as the percentage: "Biere     6%" gives 6 and "Vin      12%"
        ' gives 12. For "Prise Repas " those characters are letters, so Val gives 0 and the entry
        ' adds nothing to the drink sum; graph compares the whole string instead to apply the meal
        ' deduction.
        boisson1.Items.Add("Biere     6%")
        boisson1.Items.Add("Vin      12%")
        boisson1.Items.Add("Aperitif 18%")
        boisson1.Items.Add("Digestif 45%")
        boisson1.Items.Add("Prise Repas ")

        boisson2.Items.Add("Biere     6%")
        boisson2.Items.Add("Vin      12%")
        boisson2.Items.Add("Aperitif 18%")
        boisson2.Items.Add("Digestif 45%")
        boisson2.Items.Add("Prise Repas ")

        boisson3.Items.Add("Biere     6%")
        boisson3.Items.Add("Vin      12%")
        boisson3.Items.Add("Aperitif 18%")
        boisson3.Items.Add("Digestif 45%")
        boisson3.Items.Add("Prise Repas ")

        boisson4.Items.Add("Biere     6%")
        boisson4.Items.Add("Vin      12%")
        boisson4.Items.Add("Aperitif 18%")
        boisson4.Items.Add("Digestif 45%")
        boisson4.Items.Add("Prise Repas ")

        boisson5.Items.Add("Biere     6%")
        boisson5.Items.Add("Vin      12%")
        boisson5.Items.Add("Aperitif 18%")
        boisson5.Items.Add("Digestif 45%")
        boisson5.Items.Add("Prise Repas ")

    End Sub

    ''' <summary>
    ''' Redraws the whole chart. The y axis maps a level v to 80 - 40*v units, so 0 sits on the axis
    ''' at 80, 0.5 on the red line at 60 and 1 on the gray line at 40; the x axis has one 12-unit
    ''' step per hour from 40 to 184.
    ''' </summary>
    Public Sub graph()
        Dim b As SolidBrush, bl As SolidBrush, p As Pen, pBlack As Pen, pBlue As Pen, pRed As Pen, pGray As Pen, f1 As Font
        ' t and tm use indexes 1 to 12 as clock hours; index 0 is never read by the hourly steps
        ' or the plot.
        Dim t(12) As Double, tm(12) As Boolean

        pBlack = New Pen(Color.Black)
        ' The axis and curve pens are f pixels wide, so line thickness scales with the screen like
        ' the coordinates do.
        p = New Pen(Color.Black, f)
        pBlue = New Pen(Color.Blue, f)
        pRed = New Pen(Color.Red)
        pGray = New Pen(Color.Gray)
        b = New SolidBrush(Color.White)
        bl = New SolidBrush(Color.Black)
        f1 = New Font("Tahoma", 5, FontStyle.Bold)
        ' Blanks the chart area first so the previous curve is erased.
        g.FillRectangle(b, 15 * f, 15 * f, 210 * f, 90 * f)
        Dim i As Integer
        g.DrawLine(p, 40 * f, 30 * f, 40 * f, 82 * f)
        g.DrawLine(p, 35 * f, 80 * f, 190 * f, 80 * f)
        g.DrawLine(pRed, 35 * f, 60 * f, 190 * f, 60 * f)
        g.DrawLine(pGray, 35 * f, 40 * f, 190 * f, 40 * f)
        g.DrawLine(pBlack, 37 * f, 70 * f, 40 * f, 70 * f)
        g.DrawLine(pBlack, 37 * f, 50 * f, 40 * f, 50 * f)
        ' Thirteen small ticks at 40, 52, ..., 184, one per hour boundary across twelve hours.
        For i = 40 To 184 Step 12
            g.DrawLine(pBlack, i * f, 80 * f, i * f, 82 * f)
        Next
        ' Larger ticks every three hours at 40, 76, 112, 148 and 184, matching the hour labels
        ' drawn 3 units to their left below.
        For i = 40 To 184 Step 36
            g.DrawLine(pBlack, i * f, 79 * f, i * f, 84 * f)
        Next
        g.DrawString("     g/l", f1, bl, 25 * f, 20 * f)
        g.DrawString("1", f1, bl, 30 * f, 35 * f)
        g.DrawString("0.5", f1, bl, 25 * f, 57 * f)

        '12 Debut par defaut 
        debut = 12

        ' debut takes heure1's start hour when it is 1 to 11; the "12 à  1h" slot and an empty
        ' heure1 both leave it at 12.
        If Val(Mid(heure1.Text, 1, 2)) < debut And Val(Mid(heure1.Text, 1, 2)) > 0 Then
            debut = Val(Mid(heure1.Text, 1, 2))
        End If

        g.DrawString(debut, f1, bl, 37 * f, 85 * f)

        ' Labels wrap past 12 by subtracting 12: with debut 10 the labels read 10, 1, 4, 7 and 10.
        If debut + 3 <= 12 Then
            g.DrawString(debut + 3, f1, bl, 73 * f, 85 * f)
        Else
            g.DrawString(debut - 9, f1, bl, 73 * f, 85 * f)
        End If
        If debut + 6 <= 12 Then
            g.DrawString(debut + 6, f1, bl, 109 * f, 85 * f)
        Else
            g.DrawString(debut - 6, f1, bl, 109 * f, 85 * f)
        End If
        If debut + 9 <= 12 Then
            g.DrawString(debut + 9, f1, bl, 145 * f, 85 * f)
        Else
            g.DrawString(debut - 3, f1, bl, 145 * f, 85 * f)
        End If
        g.DrawString(debut & " (Heure)", f1, bl, 181 * f, 85 * f)
        ' The frame is done and only pBlue draws after it, so the rest are released here.
        b.Dispose()
        bl.Dispose()
        p.Dispose()
        pBlack.Dispose()
        pRed.Dispose()
        pGray.Dispose()
        f1.Dispose()
        ' Clears the hourly totals left from the previous call.
        For i = 1 To 12
            t(i) = 0
        Next
        ' Neither branch resets coef, so with no button checked it keeps the value from the last
        ' call.
        If sex1.Checked = True Then
            coef = 0.7
        End If
        If sex2.Checked = True Then
            coef = 0.6
        End If

        vpoid = Val(Mid(poid.Text, 1, 3))
        ' Val of an empty selection is 0, so with no weight or no first time slot only the empty
        ' frame is left on screen.
        If vpoid = 0 Or Val(Mid(heure1.Text, 1, 2)) = 0 Then
            pBlue.Dispose()
            Exit Sub
        End If

        ' Each drink adds percent * cl * 0.8 / (kg * coef) * 0.1 to the hour at the end of its
        ' slot. Example: "Vin 12%", 25 cl, 70 kg, coef 0.7 gives 12 * 25 * 0.8 / 49 * 0.1 = 0.49
        ' added to t(9) for slot " 8 à  9h". A drink with no time chosen lands in t(0) and is not
        ' plotted.
        t(Val(Mid(heure1.Text, 6, 2))) = t(Val(Mid(heure1.Text, 6, 2))) + Val(Mid(boisson1.Text, 10, 2)) * Val(Mid(vol1.Text, 1, 2)) * 0.8 / (vpoid * coef) * 0.1
        t(Val(Mid(heure2.Text, 6, 2))) = t(Val(Mid(heure2.Text, 6, 2))) + Val(Mid(boisson2.Text, 10, 2)) * Val(Mid(vol2.Text, 1, 2)) * 0.8 / (vpoid * coef) * 0.1
        t(Val(Mid(heure3.Text, 6, 2))) = t(Val(Mid(heure3.Text, 6, 2))) + Val(Mid(boisson3.Text, 10, 2)) * Val(Mid(vol3.Text, 1, 2)) * 0.8 / (vpoid * coef) * 0.1
        t(Val(Mid(heure4.Text, 6, 2))) = t(Val(Mid(heure4.Text, 6, 2))) + Val(Mid(boisson4.Text, 10, 2)) * Val(Mid(vol4.Text, 1, 2)) * 0.8 / (vpoid * coef) * 0.1
        t(Val(Mid(heure5.Text, 6, 2))) = t(Val(Mid(heure5.Text, 6, 2))) + Val(Mid(boisson5.Text, 10, 2)) * Val(Mid(vol5.Text, 1, 2)) * 0.8 / (vpoid * coef) * 0.1

        For i = 1 To 12
            tm(i) = False
        Next
        ' Marking debut up front keeps the meal deduction off the starting hour.
        tm(debut) = True
        ' For a meal in slot 1, removes 0.05 from each of up to four hours starting at the slot's
        ' end hour, wrapping 13 to 1. tm lets each hour be reduced only once across all five meal
        ' loops. When the walk reaches debut, hr is set to its last value so Next ends the loop.
        For hr As Double = Val(Mid(heure1.Text, 6, 2)) To Val(Mid(heure1.Text, 6, 2)) + 3
            ii = hr
            If hr > 12 Then
                ii = hr - 12
            End If

            If boisson1.Text = "Prise Repas " And Val(Mid(heure1.Text, 6, 2)) > 0 And tm(ii) = False Then
                t(ii) = t(ii) - 0.05
                tm(ii) = True
            End If
            If ii = debut Then
                hr = Val(Mid(heure1.Text, 6, 2)) + 3
            End If
        Next hr

        ' Same deduction for slot 2, skipping hours an earlier loop already reduced. Example with
        ' debut 5 and a meal in " 2 à  3h": hours 3 and 4 lose 0.05, then hour 5 is already marked
        ' and stops the walk.
        For hr As Double = Val(Mid(heure2.Text, 6, 2)) To Val(Mid(heure2.Text, 6, 2)) + 3
            ii = hr
            If hr > 12 Then
                ii = hr - 12
            End If
            If boisson2.Text = "Prise Repas " And Val(Mid(heure2.Text, 6, 2)) > 0 And tm(ii) = False Then
                t(ii) = t(ii) - 0.05
                tm(ii) = True
            End If
            If ii = debut Then
                hr = Val(Mid(heure2.Text, 6, 2)) + 3
            End If
        Next hr

        For hr As Double = Val(Mid(heure3.Text, 6, 2)) To Val(Mid(heure3.Text, 6, 2)) + 3
            ii = hr
            If hr > 12 Then
                ii = hr - 12
            End If
            If boisson3.Text = "Prise Repas " And Val(Mid(heure3.Text, 6, 2)) > 0 And tm(ii) = False Then
                t(ii) = t(ii) - 0.05
                tm(ii) = True
            End If
            If ii = debut Then
                hr = Val(Mid(heure3.Text, 6, 2)) + 3
            End If
        Next hr

        For hr As Double = Val(Mid(heure4.Text, 6, 2)) To Val(Mid(heure4.Text, 6, 2)) + 3
            ii = hr
            If hr > 12 Then
                ii = hr - 12
            End If
            If boisson4.Text = "Prise Repas " And Val(Mid(heure4.Text, 6, 2)) > 0 And tm(ii) = False Then
                t(ii) = t(ii) - 0.05
                tm(ii) = True
            End If
            If ii = debut Then
                hr = Val(Mid(heure4.Text, 6, 2)) + 3
            End If
        Next hr

        ' Last of the five meal loops; since every deduction is the same 0.05 and tm blocks
        ' repeats, their order does not change the totals.
        For hr As Double = Val(Mid(heure5.Text, 6, 2)) To Val(Mid(heure5.Text, 6, 2)) + 3
            ii = hr
            If hr > 12 Then
                ii = hr - 12
            End If
            If boisson5.Text = "Prise Repas " And Val(Mid(heure5.Text, 6, 2)) > 0 And tm(ii) = False Then
                t(ii) = t(ii) - 0.05
                tm(ii) = True
            End If
            If ii = debut Then
                hr = Val(Mid(heure5.Text, 6, 2)) + 3
            End If
        Next hr

        ' Walks the twelve hours in clock order from debut, so each hour adds the already carried
        ' total of the hour before it, minus 0.1, floored at 0. t(debut) is zeroed on every pass,
        ' so the curve always starts at 0 and anything recorded at that hour is dropped.
        ' Continuing 0.49 at hour 9 with nothing later: hour 10 gets 0.39, hour 11 gets 0.29. Hour
        ' 1 takes hour 12 as its predecessor.
        For hr As Double = Val(Mid(heure1.Text, 1, 2)) To Val(Mid(heure1.Text, 1, 2)) + 11
            t(debut) = 0
            ii = hr
            If hr > 12 Then
                ii = hr - 12
            End If
            If ii = 1 And ii <> debut Then
                t(1) = t(1) + t(12) - 0.1
            End If
            If ii > 1 And ii <> debut Then
                t(ii) = t(ii) + t(ii - 1) - 0.1
            End If

            If t(ii) < 0 Then
                t(ii) = 0
            End If
        Next hr

        ' Caps levels at 1.25, which maps to y = 30, the top of the vertical axis.
        For i = 1 To 12
            If t(i) > 1.25 Then
                t(i) = 1.25
            End If
        Next
        ' Draws eleven segments, from hour i-1 to hour i after the start: x runs from 28 + 12i to
        ' 40 + 12i, so the first spans 40 to 52. Start hour 8 gives index pairs (8,9) through
        ' (6,7) after wrapping.
        For i = 1 To 11
            c1 = Val(Mid(heure1.Text, 1, 2)) + i - 1
            If c1 > 12 Then
                c1 = c1 - 12
            End If
            c2 = c1 + 1
            If c2 > 12 Then
                c2 = c2 - 12
            End If
            ' y is (80 - 40*t) scaled by f; a level of 0.5 lands at 60*f, on the red line.
            g.DrawLine(pBlue, (28 + i * 12) * f, CInt((80 - 40 * t(c1)) * f), (40 + i * 12) * f, CInt((80 - 40 * t(c2)) * f))

        Next i
        ' The twelfth segment starts at the last hour, start + 11 wrapped (7 for start 8), and
        ' falls toward that level minus 0.1, floored at 0, ending at x = 184.
        c1 = Val(Mid(heure1.Text, 1, 2)) + 11
        If c1 > 12 Then
            c1 = c1 - 12
        End If
        c2 = t(c1) - 0.1
        If c2 < 0 Then
            c2 = 0
        End If

        g.DrawLine(pBlue, 172 * f, CInt((80 - 40 * t(c1)) * f), 184 * f, CInt((80 - 40 * c2) * f))
        pBlue.Dispose()

    End Sub

    Private Sub boisson2_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boisson2.SelectedValueChanged
        c = 1
    End Sub

    Private Sub boisson3_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boisson3.SelectedValueChanged
        c = 1
    End Sub

    Private Sub boisson4_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boisson4.SelectedValueChanged
        c = 1
    End Sub

    Private Sub boisson5_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boisson5.SelectedValueChanged
        c = 1
    End Sub

    Private Sub heure1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heure1.SelectedValueChanged
        c = 1
    End Sub

    Private Sub heure2_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heure2.SelectedValueChanged
        c = 1
    End Sub

    Private Sub heure3_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heure3.SelectedValueChanged
        c = 1
    End Sub

    Private Sub heure4_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heure4.SelectedValueChanged
        c = 1
    End Sub

    Private Sub heure5_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles heure5.SelectedValueChanged
        c = 1
    End Sub

    Private Sub poid_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles poid.SelectedValueChanged
        c = 1
    End Sub

    Private Sub vol1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vol1.SelectedValueChanged
        c = 1
    End Sub

    Private Sub vol2_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vol2.SelectedValueChanged
        c = 1
    End Sub

    Private Sub vol3_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vol3.SelectedValueChanged
        c = 1
    End Sub

    Private Sub vol4_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vol4.SelectedValueChanged
        c = 1
    End Sub

    Private Sub vol5_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vol5.SelectedValueChanged
        c = 1
    End Sub

    Private Sub sex1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sex1.CheckedChanged
        c = 1
    End Sub

    Private Sub sex2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sex2.CheckedChanged
        c = 1
    End Sub

    ''' <summary>
    ''' Redraws only when an input marked the chart stale, then clears the flag. While Help is
    ''' visible the flag is set again, so the chart is redrawn on every tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If c > 0 Then
            graph()
            c = 0
        End If
        If Help.Visible = True Then
            c = 1
        End If
    End Sub

    Private Sub boisson1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boisson1.SelectedValueChanged
        c = 1
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        System.Windows.Forms.Application.Exit()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PictureBox1.Visible = False
        c = 1
    End Sub

    ''' <summary>
    ''' Clears the drink selections but keeps weight and sex; with heure1 now empty, the next tick
    ''' draws only the frame.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        PictureBox1.Visible = False
        vol1.SelectedItem = Nothing
        vol2.SelectedItem = Nothing
        vol3.SelectedItem = Nothing
        vol4.SelectedItem = Nothing
        vol5.SelectedItem = Nothing
        boisson1.SelectedItem = Nothing
        boisson2.SelectedItem = Nothing
        boisson3.SelectedItem = Nothing
        boisson4.SelectedItem = Nothing
        boisson5.SelectedItem = Nothing
        heure1.SelectedItem = Nothing
        heure2.SelectedItem = Nothing
        heure3.SelectedItem = Nothing
        heure4.SelectedItem = Nothing
        heure5.SelectedItem = Nothing


        c = 1
    End Sub
    Private Sub vol1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vol1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Hides the picture and marks the chart for redraw on the next tick.
    ''' </summary>
    Private Sub PictureBox1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        PictureBox1.Visible = False
        c = 1
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Help.Show()
    End Sub
End Class
