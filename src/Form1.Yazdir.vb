' Draws a one-page printed test sheet and steps a small display sequence on the same form.
' printtext has the shape of a PrintPage handler: it builds a date/time string from the form field
' tarih, draws fixed frames and bilingual Turkish/English labels for master, slave and synchronous
' cylinder tests, then prints results read from the form's check boxes and text boxes at matching
' heights. anim uses the form field animasyon as a step counter; each call moves it one step
' through 0 to 5 and back to 0, changing picture box stacking and three text box values.
Imports System.Drawing.Printing

Partial Public Class Form1

    Inherits System.Windows.Forms.Form

#Region "PRiNT INVOIC"

    ''' <summary>
    ''' Everything is drawn at hard-coded page coordinates. A result printed at x 700 or 500 lines
    ''' up with its label only because both use the same y value, so a row moved in the label part
    ''' must be moved in the results part too.
    ''' </summary>
    Private Sub printtext(ByVal sender As System.Object, ByVal ev As PrintPageEventArgs)

        Dim a As Integer
        Dim kalem1 As New Pen(Color.Gray)
        Dim stg As String
        ' Looks for the marker "Bt:" and keeps everything after it as the date/time text. Example:
        ' tarih = "xBt:abc" (length 7); at a = 2 the window is "Bt:", a becomes 5 and Mid(tarih,
        ' 5, 3) gives "abc". When tarih is empty or Nothing the loop is skipped, stg stays Nothing
        ' and the label below prints with no value.
        If tarih <> "" Then
            For a = 1 To tarih.Length
                stg = Mid(tarih, a, 3)
                If stg = "Bt:" Then
                    ' Changing the loop variable is harmless here because Exit For follows at
                    ' once.
                    a = a + 3
                    ' The length tarih.Length - a + 1 takes the rest of the string from position a
                    ' to its end.
                    stg = Mid(tarih, a, tarih.Length - a + 1)
                    Exit For
                End If
            Next
        End If
        stg = "Tarih / Saat : " & stg

        ' Every frame spans x 43 to 765. The boxes are: header 48 to 90, master section 150 to
        ' 582, slave section 587 to 862 and synchronous section 867 to 1022, with 5-unit gaps
        ' between the lower three sections.
        ev.Graphics.DrawLine(kalem1, 43, 150, 765, 150)  ' -2. kismin ustune cizgi
        ev.Graphics.DrawLine(kalem1, 43, 582, 765, 582)
        ev.Graphics.DrawLine(kalem1, 43, 587, 765, 587)
        ev.Graphics.DrawLine(kalem1, 43, 862, 765, 862) 'kabul alt cizgi
        ev.Graphics.DrawLine(kalem1, 43, 150, 43, 582)
        ev.Graphics.DrawLine(kalem1, 43, 587, 43, 862)
        ev.Graphics.DrawLine(kalem1, 765, 150, 765, 582)
        ev.Graphics.DrawLine(kalem1, 765, 587, 765, 862)
        ev.Graphics.DrawLine(kalem1, 43, 867, 43, 1022)
        ev.Graphics.DrawLine(kalem1, 765, 867, 765, 1022)
        ev.Graphics.DrawLine(kalem1, 43, 867, 765, 867)
        ev.Graphics.DrawLine(kalem1, 43, 1022, 765, 1022)

        ' Header box drawn around the two title lines baslik and baslik2.
        ev.Graphics.DrawLine(kalem1, 43, 48, 43, 90)
        ev.Graphics.DrawLine(kalem1, 43, 48, 765, 48)
        ev.Graphics.DrawLine(kalem1, 765, 48, 765, 90)
        ev.Graphics.DrawLine(kalem1, 43, 90, 765, 90)
        ev.Graphics.DrawString(baslik, New Font("arial", 10, FontStyle.Bold), Brushes.Black, 47, 50)
        ev.Graphics.DrawString(baslik2, New Font("arial", 9, FontStyle.Italic), Brushes.Gray, 47, 75)
        ' Identification line printed between the header box and the master box. The English
        ' captions on the next line are aligned to these values only by padding spaces, so longer
        ' serial, record or operator texts push the values out of line with their captions.
        ev.Graphics.DrawString(" SERİ NO: " & TextBox1.Text & "    KAYIT: " & ComboBox5.Text & "       " & stg & "   OPERATÖR: " & ComboBox1.Text, New Font("arial", 10, FontStyle.Bold), Brushes.Black, 55, 110)
        ev.Graphics.DrawString("  (SERIAL NO)       (RECORD)      (DATE/HOUR)                                    (OPERATOR)", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 45, 130)

        ' Each label is a pair: Turkish in bold or regular black, English in italic gray, either
        ' 20 units below or on the same row further right.
        ev.Graphics.DrawString("MASTER SİLİNDİR PERFORMANS TESTİ", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 47, 155)
        ev.Graphics.DrawString("BRAKE CYLINDER (MASTER CYLINDER)-PERFORMANCE TEST", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 320, 155)

        ev.Graphics.DrawString("1) MASTER SİLİNDİR YAĞ İLE DOLDURULDU VE HAVA ALMA İŞLEMİ YAPILDI", New Font("arial", 10, FontStyle.Bold), Brushes.Black, 50, 195)
        ev.Graphics.DrawString("    MASTER CYLINDER FILLED WITH OIL AND AIR VACUUMED", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 50, 215)

        ev.Graphics.DrawString("2) VERİM TESTİ (TEST ŞARTI %90)", New Font("arial", 10, FontStyle.Bold), Brushes.Black, 50, 245)
        ev.Graphics.DrawString("   EFFICIENCY TEST (TEST QUALIFICATION CONDITION 90%)", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 280, 245)
        ' Pressure rows are 30 units apart starting at y 275; TextBox14 to TextBox20 are printed
        ' at the same heights in the results part.
        ev.Graphics.DrawString("10 bar", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 63, 275)
        ev.Graphics.DrawString("20 bar", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 63, 305)
        ev.Graphics.DrawString("30 bar", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 63, 335)
        ev.Graphics.DrawString("40 bar", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 63, 365)
        ev.Graphics.DrawString("50 bar", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 63, 395)
        ev.Graphics.DrawString("60 bar", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 63, 425)
        ev.Graphics.DrawString("70 bar", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 63, 455)

        ev.Graphics.DrawString("MASTER SİLİNDİR", New Font("arial", 10, FontStyle.Bold), Brushes.Black, 63, 485)
        ev.Graphics.DrawString("MASTER CYLINDER", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 200, 485)

        ' Acceptance row at y 515 has no status cell; its Min/Max values are printed at x 500 on
        ' this row.
        ev.Graphics.DrawString("3) KABUL TESTİ (315 BAR)", New Font("arial", 10, FontStyle.Bold), Brushes.Black, 50, 515)
        ev.Graphics.DrawString("   ACCEPTANCE TEST (315 BAR)", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 225, 515)
        ev.Graphics.DrawString("ÇATLAK, DEFORMASYON, SIZINTI, KAÇAK, ANİ BASINÇ DÜŞÜŞÜ", New Font("arial", 10, FontStyle.Bold), Brushes.Black, 63, 545)
        ev.Graphics.DrawString("CRACK, DEFORMATION, LEAKAGE, SUDDEN PRESSURE FALL", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 63, 565)

        ev.Graphics.DrawString("SLAVE SİLİNDİR PERFORMANS TESTİ", New Font("arial", 10, FontStyle.Bold), Brushes.Black, 50, 595)
        ev.Graphics.DrawString("ASSY PLATE COVER PERFORMANCE TEST", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 320, 595)

        ev.Graphics.DrawString("1) SLAVE SİLİNDİR YAĞ İLE DOLDURULDU VE HAVA ALMA İŞLEMİ YAPILDI", New Font("arial", 10, FontStyle.Bold), Brushes.Black, 50, 625)
        ev.Graphics.DrawString("   ASSY PLATE COVER(LH) FILLED WITH OIL AND AIR VACUUMED", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 50, 645)

        ev.Graphics.DrawString("2) VERİM TESTİ (TEST ŞARTI %90)", New Font("arial", 10, FontStyle.Bold), Brushes.Black, 50, 675)
        ev.Graphics.DrawString("   EFFICIENCY TEST (TEST QUALIFICATION CONDITION 90%)", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 280, 675)
        ' Slave efficiency rows at 705 and 735 each get a status and a Min/Max pair in the results
        ' part.
        ev.Graphics.DrawString("1,5 BAR", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 63, 705)
        ev.Graphics.DrawString("86 BAR", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 63, 735)

        ev.Graphics.DrawString("SLAVE SİLİNDİR", New Font("arial", 10, FontStyle.Bold), Brushes.Black, 63, 765)
        ev.Graphics.DrawString("ASSY PLATE COVER", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 180, 765)

        ev.Graphics.DrawString("3) KABUL TESTİ (315 BAR)", New Font("arial", 10, FontStyle.Bold), Brushes.Black, 50, 795)
        ev.Graphics.DrawString("   ACCEPTANCE TEST (315 BAR)", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 225, 795)
        ev.Graphics.DrawString("ÇATLAK, DEFORMASYON, SIZINTI, KAÇAK, ANİ BASINÇ DÜŞÜŞÜ", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 63, 825)
        ev.Graphics.DrawString("CRACK, DEFORMATION, LEAKAGE, SUDDEN PRESSURE FALL", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 63, 845)

        ' Synchronous section has no efficiency test, only bleeding at 905 and acceptance at 955
        ' with its crack row at 985.
        ev.Graphics.DrawString("SENKRON SİLİNDİR TESTİ", New Font("arial", 10, FontStyle.Bold), Brushes.Black, 50, 875)
        ev.Graphics.DrawString("   SYNCHRONOUS CYLINDER TEST", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 225, 875)

        ev.Graphics.DrawString("1) SENKRON SİLİNDİR YAĞ İLE DOLDURULDU VE HAVA ALMA İŞLEMİ YAPILDI", New Font("arial", 10, FontStyle.Bold), Brushes.Black, 50, 905)
        ev.Graphics.DrawString("   SYNCHRONOUS CYLINDER FILLED WITH OIL AND AIR VACUUMED", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 50, 925)

        ev.Graphics.DrawString("2) KABUL TESTİ (105 BAR)", New Font("arial", 10, FontStyle.Bold), Brushes.Black, 50, 955)
        ev.Graphics.DrawString("   ACCEPTANCE TEST (105 BAR)", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 225, 955)
        ev.Graphics.DrawString("ÇATLAK, DEFORMASYON, SIZINTI, KAÇAK, ANİ BASINÇ DÜŞÜŞÜ", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 63, 985)
        ev.Graphics.DrawString("CRACK, DEFORMATION, LEAKAGE, SUDDEN PRESSURE FALL", New Font("arial", 10, FontStyle.Italic), Brushes.DimGray, 63, 1005)

        'RESULTS
        If chkhavaalma.Checked = True Then ev.Graphics.DrawString("OK", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 195)
        ' Together with the check just above it, exactly one of OK or RED is printed for the
        ' master bleeding row; this row never shows BELİRSİZ.
        If chkhavaalma.Checked = False Then ev.Graphics.DrawString("RED", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 195)

        ' Measured values are printed as typed in the text boxes, with no formatting or checking.
        ev.Graphics.DrawString(TextBox14.Text, New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 275)
        ev.Graphics.DrawString(TextBox15.Text, New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 305)
        ev.Graphics.DrawString(TextBox16.Text, New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 335)
        ev.Graphics.DrawString(TextBox17.Text, New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 365)
        ev.Graphics.DrawString(TextBox18.Text, New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 395)
        ev.Graphics.DrawString(TextBox19.Text, New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 425)
        ev.Graphics.DrawString(TextBox20.Text, New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 455)

        ' Two check boxes give a three-way status: neither checked prints BELİRSİZ, only the first
        ' prints OK, only the second prints RED. If both are checked none of the three conditions
        ' match and the cell stays blank.
        If chkmasterk.Checked = False And chkmasterr.Checked = False Then ev.Graphics.DrawString("BELİRSİZ", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 485)
        If chkmasterk.Checked = True And chkmasterr.Checked = False Then ev.Graphics.DrawString("OK", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 485)
        If chkmasterk.Checked = False And chkmasterr.Checked = True Then ev.Graphics.DrawString("RED", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 485)

        ' Min/Max for the master acceptance test sits at x 500 on the y 515 acceptance row.
        ev.Graphics.DrawString("Min: " & TextBox35.Text & "  Max: " & TextBox37.Text, New Font("arial", 10, FontStyle.Regular), Brushes.Black, 500, 515)

        ' Same two-box pattern for the crack row, printing VAR for the first box and YOK for the
        ' second; both checked leaves the cell blank.
        If chkmastercatlakv.Checked = False And chkmastercatlaky.Checked = False Then ev.Graphics.DrawString("BELİRSİZ", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 545)
        If chkmastercatlakv.Checked = True And chkmastercatlaky.Checked = False Then ev.Graphics.DrawString("VAR", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 545)
        If chkmastercatlakv.Checked = False And chkmastercatlaky.Checked = True Then ev.Graphics.DrawString("YOK", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 545)

        'slave
        If slavehavaalma.Checked = True Then ev.Graphics.DrawString("OK", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 625)
        ' Slave bleeding row uses the single check box rule, so it always prints OK or RED.
        If slavehavaalma.Checked = False Then ev.Graphics.DrawString("RED", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 625)

        ' 1,5 BAR row: the status at x 700 and the Min/Max pair at x 500 share y 705.
        If chk15k.Checked = False And chk15r.Checked = False Then ev.Graphics.DrawString("BELİRSİZ", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 705)
        If chk15k.Checked = True And chk15r.Checked = False Then ev.Graphics.DrawString("OK", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 705)
        If chk15k.Checked = False And chk15r.Checked = True Then ev.Graphics.DrawString("RED", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 705)
        ev.Graphics.DrawString("Min: " & TextBox8.Text & "  Max: " & TextBox21.Text, New Font("arial", 10, FontStyle.Regular), Brushes.Black, 500, 705)

        If chk86k.Checked = False And chk86r.Checked = False Then ev.Graphics.DrawString("BELİRSİZ", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 735)
        If chk86k.Checked = True And chk86r.Checked = False Then ev.Graphics.DrawString("OK", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 735)
        If chk86k.Checked = False And chk86r.Checked = True Then ev.Graphics.DrawString("RED", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 735)
        ev.Graphics.DrawString("Min: " & TextBox9.Text & "  Max: " & TextBox22.Text, New Font("arial", 10, FontStyle.Regular), Brushes.Black, 500, 735)

        ' Slave acceptance row gets only Min/Max; its crack status follows at y 825.
        ev.Graphics.DrawString("Min: " & TextBox7.Text & "  Max: " & TextBox23.Text, New Font("arial", 10, FontStyle.Regular), Brushes.Black, 500, 795)


        If chkslavecatlakv.Checked = False And chkslavecatlaky.Checked = False Then ev.Graphics.DrawString("BELİRSİZ", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 825)
        If chkslavecatlakv.Checked = True And chkslavecatlaky.Checked = False Then ev.Graphics.DrawString("VAR", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 825)
        If chkslavecatlakv.Checked = False And chkslavecatlaky.Checked = True Then ev.Graphics.DrawString("YOK", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 825)

        ' Synchronous bleeding row, single check box, always OK or RED.
        If CheckBox1.Checked = True Then ev.Graphics.DrawString("OK", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 905)
        If CheckBox1.Checked = False Then ev.Graphics.DrawString("RED", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 905)
        ' Synchronous acceptance Min/Max at y 955, printed on the acceptance label row.
        ev.Graphics.DrawString("Min: " & TextBox11.Text & "  Max: " & TextBox10.Text, New Font("arial", 10, FontStyle.Regular), Brushes.Black, 500, 955)

        ' Synchronous crack row uses CheckBox4 as VAR and CheckBox5 as YOK, with the same blank
        ' result when both are checked.
        If CheckBox4.Checked = False And CheckBox5.Checked = False Then ev.Graphics.DrawString("BELİRSİZ", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 985)
        If CheckBox4.Checked = True And CheckBox5.Checked = False Then ev.Graphics.DrawString("VAR", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 985)
        If CheckBox4.Checked = False And CheckBox5.Checked = True Then ev.Graphics.DrawString("YOK", New Font("arial", 10, FontStyle.Regular), Brushes.Black, 700, 985)

        ' The report is one page; False ends the print job after this page is drawn.
        ev.HasMorePages = False

    End Sub

#End Region

    ''' <summary>
    ''' Each call moves animasyon one step: 0 to 1 to 2 to 3 to 4 to 5 and back to 0. TextBox12 and
    ''' TextBox46 show 0, 50, 100, 315, 100, 50 for the steps leaving 0 to 5; TextBox4 shows 0 when
    ''' leaving 0, stays unchanged when leaving 1, and then shows 50, 105, 50, 0. Numbers assigned
    ''' to Text are turned into strings by VB conversion. A value outside 0 to 5 matches no block,
    ''' so the call changes nothing.
    ''' </summary>
    Private Sub anim()
        ' Step 5 is handled in the outer If so the reset to 0 cannot fall through into the step 0
        ' block in the same call.
        If animasyon = 5 Then
            PictureBox9.SendToBack()
            PictureBox12.SendToBack()
            PictureBox14.SendToBack()
            TextBox4.Text = 0
            TextBox12.Text = 50
            TextBox46.Text = 50
            animasyon = 0
        Else
            ' The inner checks run from 4 down to 0 so that the value a block sets has already
            ' been tested above it. Example: animasyon = 3 skips the 4 block, the 3 block sets 4,
            ' and no later block matches 4, so one call moves exactly one step. Testing in rising
            ' order would run several steps in one call.
            If animasyon = 4 Then
                PictureBox10.SendToBack()
                PictureBox13.SendToBack()
                TextBox4.Text = 50
                TextBox12.Text = "100"
                TextBox46.Text = "100"
                animasyon = 5
            End If

            If animasyon = 3 Then
                ' BringToFront and SendToBack only change which overlapping picture box is
                ' visible; these two boxes go back behind the others at step 4.
                PictureBox10.BringToFront()
                PictureBox13.BringToFront()
                TextBox4.Text = 105
                TextBox12.Text = "315"
                TextBox46.Text = "315"
                animasyon = 4
            End If

            If animasyon = 2 Then
                ' These three boxes come forward here and are sent back again when step 5 resets
                ' to 0.
                PictureBox9.BringToFront()
                PictureBox12.BringToFront()
                PictureBox14.BringToFront()
                TextBox4.Text = 50
                TextBox12.Text = "100"
                TextBox46.Text = "100"
                animasyon = 3
            End If

            If animasyon = 1 Then
                PictureBox8.BringToFront()
                PictureBox11.BringToFront()
                PictureBox15.SendToBack()
                PictureBox16.SendToBack()
                TextBox12.Text = "50"
                TextBox46.Text = "50"

                animasyon = 2
            End If

            ' Start of the cycle: all three values become "0" and PictureBox15 and PictureBox16
            ' come to the front. PictureBox8 and PictureBox11 go to the back here and are raised
            ' again at the next step.
            If animasyon = 0 Then
                TextBox4.Text = "0"
                TextBox12.Text = "0"
                TextBox46.Text = "0"
                PictureBox8.SendToBack()
                PictureBox11.SendToBack()
                PictureBox15.BringToFront()
                PictureBox16.BringToFront()
                animasyon = 1
            End If

        End If
    End Sub

End Class
