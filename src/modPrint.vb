' Draws three blocks of printed output onto a VB6-style compatibility Printer that the caller
' supplies: a results sheet with a header, the frmInput entries and a per-sensor value table; a
' second table of forces and force ratios; and a rotated sketch built from the g_InData angles.
' Each routine places text by setting CurrentX and CurrentY and calling Write or Print, and draws
' rules and boxes with Line, so every coordinate depends on the ScaleMode that routine sets.
' Values come from module-level globals (g_Type, g_Tani, g_InData, g_SensData and the per-sensor
' arrays) and from frmInput controls, which must already be filled before printing. Crossed-out
' cells and boxed rows follow the results of SensCheckSub and SensCheck. No routine here starts a
' new page or ends the document, so the caller decides page breaks and when the job is sent. A
' runtime error in any routine stops its drawing and shows res_msg_005.
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility

Module modPrint

    ''' <summary>
    ''' Lays out the first results sheet from top to bottom. Positions are absolute row numbers in
    ''' character units, so the title block sits at rows 1 to 10, the input table starts at row 12,
    ''' the sensor table spans rows 36.5 to about 59.5, and the footer sits at row 60 (58 for type
    ''' 2).
    ''' </summary>
    Public Sub PrtResult1(ByRef ap_printer As PowerPacks.Printing.Compatibility.VB6.Printer)

        On Error GoTo L0

        ' Prt is a second reference to the caller's printer. Setting it to Nothing at the end
        ' clears only this local variable, so the caller's printer stays usable.
        Dim Prt As PowerPacks.Printing.Compatibility.VB6.Printer = ap_printer
        ' From here on, every X and Y is counted in character cells rather than twips, which is
        ' why the layout can use small numbers such as 10, 34 and 41.5.
        Prt.ScaleMode = VB6.ScaleModeConstants.vbCharacters

        Dim xLeft As Integer
        Dim strOpeName As String

        ' Left and right margin in character units. The rules run from 10 to ScaleWidth - 10.
        xLeft = 10
        ' Fixed label printed in the header just under res_print_002, at the same resource offset.
        strOpeName = "PL-0100.V-040"

        Dim strMojiretsu As String
        Dim strValue As String
        Dim lineLeft As Integer
        Dim iMessageWid As Double
        Dim lineRight As Integer
        Dim T2 As Single
        Dim lastRow As Integer
        Dim rowCount As Integer

        Prt.FontName = My.Resources.res_print_font
        Prt.FontSize = 16
        Prt.DrawStyle = 0
        Prt.FontBold = True

        strMojiretsu = My.Resources.res_print_001
        ' Centring: half the title width is taken off half the page width. For example, on a
        ' 96-unit page with a 20-unit title, CurrentX = 48 - 10 = 38.
        iMessageWid = Prt.TextWidth(strMojiretsu) / 2
        Prt.CurrentX = Prt.ScaleWidth / 2 - iMessageWid
        Prt.CurrentY = 2
        Prt.Print(strMojiretsu)

        Prt.FontBold = False
        lineLeft = xLeft
        lineRight = Prt.ScaleWidth - xLeft

        Prt.DrawWidth = 4
        ' Print has already moved CurrentY down one line, so this thick rule falls just under the
        ' title.
        Prt.Line(lineLeft, Prt.CurrentY, lineRight, Prt.CurrentY)

        Prt.FontSize = 9
        ' The two small header lines at rows 1 and 2 are written after the title, so they print
        ' over the title row area and not below it.
        Prt.CurrentX = xLeft + My.Resources.res_print_offset_001
        Prt.CurrentY = 1
        Prt.Print(My.Resources.res_print_002)

        Prt.FontSize = 9
        Prt.CurrentX = xLeft + My.Resources.res_print_offset_001
        Prt.CurrentY = 2
        Prt.Print(strOpeName)


        '//// Customer name, Ordre no, designation name, date, responsibility

        '---customer name
        Prt.FontBold = False
        Prt.FontSize = My.Resources.res_print_font_size_customer
        Prt.CurrentX = xLeft
        Prt.CurrentY = 5

        strMojiretsu = My.Resources.res_print_003

        ' Write keeps the print position on the same line, so the bold customer name continues
        ' right after the label and two spaces.
        Prt.Write(strMojiretsu, SPC(2))
        strValue = frmInput.txtFName.Text

        Prt.FontBold = True
        Prt.FontSize = My.Resources.res_print_font_size_customer
        Prt.Write(strValue)

        '---designation
        Prt.FontBold = False
        Prt.FontSize = My.Resources.res_print_font_size_customer
        Prt.Write(SPC(2), My.Resources.res_print_004)

        strMojiretsu = My.Resources.res_print_005
        strValue = frmInput.txtOrderNo.Text
        ' Right-aligns the label and order number against the right margin. The extra 2 units
        ' leave room for the SPC(1) gap between them.
        Prt.CurrentX = Prt.ScaleWidth - xLeft - Prt.TextWidth(strMojiretsu) - Prt.TextWidth(strValue) - 2
        Prt.Print(strMojiretsu, SPC(1), strValue)

        Prt.Line(lineLeft, Prt.CurrentY, lineRight, Prt.CurrentY)

        '---Responsibility, Date
        strMojiretsu = My.Resources.res_print_006
        strValue = frmInput.txtMName.Text
        Prt.CurrentX = xLeft
        Prt.CurrentY = 8

        Prt.Write(strMojiretsu, SPC(2), strValue)

        strMojiretsu = My.Resources.res_print_007
        strValue = frmInput.txtDate.Text
        ' The date label starts one label-width left of the centre, so the label ends exactly at
        ' the page centre and the date begins there.
        Prt.CurrentX = Prt.ScaleWidth / 2 - Prt.TextWidth(strMojiretsu)
        Prt.Write(strMojiretsu, SPC(2), strValue)

        strMojiretsu = My.Resources.res_print_008
        strValue = frmInput.txtName.Text
        ' Label width plus value width plus 3 units, which covers the SPC(2) gap, so the name ends
        ' at the right margin.
        iMessageWid = Prt.TextWidth(strMojiretsu) + Prt.TextWidth(strValue) + 3
        Prt.CurrentX = Prt.ScaleWidth - iMessageWid - xLeft
        Prt.Print(strMojiretsu, SPC(2), strValue)

        Prt.Line(lineLeft, Prt.CurrentY, lineRight, Prt.CurrentY)

        '------------------

        strMojiretsu = My.Resources.res_print_009
        Prt.CurrentX = xLeft
        Prt.CurrentY = 10
        Prt.Print(strMojiretsu)

        'Group name
        strMojiretsu = My.Resources.res_print_010
        Prt.CurrentX = Prt.ScaleWidth / 2
        Prt.Print(strMojiretsu)

        '----

        lineRight = Prt.ScaleWidth / 2 - 5
        ' Ups is the gap between the right end of the left-half tables and the page centre. Values
        ' and units in those tables are right-aligned to ScaleWidth / 2 - Ups.
        Dim Ups As Integer
        Ups = 5
        Prt.FontSize = My.Resources.res_print_font_size_type
        lineLeft = xLeft
        lineRight = Prt.ScaleWidth / 2 - Ups

        Prt.DrawWidth = 1


        '-------  Sensor-Type  -----
        lineLeft = xLeft


        strMojiretsu = frmInput.frType.Text
        ' g_Type selects the type label. For any value other than 0, 1 or 2, strValue keeps the
        ' operator name read from txtName above.
        Select Case g_Type
            Case 0
                strValue = My.Resources.res_print_011
            Case 1
                strValue = My.Resources.res_print_012
            Case 2
                strValue = My.Resources.res_print_053
        End Select
        Prt.CurrentX = xLeft
        Prt.CurrentY = 12
        Prt.Write(strMojiretsu)
        ' The type text is right-aligned so that it ends where the row rule ends, at ScaleWidth /
        ' 2 - Ups.
        Prt.CurrentX = Prt.ScaleWidth / 2 - Prt.TextWidth(strValue) - Ups
        Prt.Print(strValue)
        Prt.Line(lineLeft, Prt.CurrentY, lineRight, Prt.CurrentY)

        '-------  Fulcrum  -----
        strMojiretsu = frmInput.frFulcrum.Text
        ' Only the first fulcrum option picks res_print_013. Any other state of the option buttons
        ' prints res_print_014.
        If frmInput.opFulcrum(0).Checked = True Then
            strValue = My.Resources.res_print_013
        Else
            strValue = My.Resources.res_print_014
        End If

        Prt.CurrentX = xLeft
        ' In VB, 1 / 2 is floating-point division and yields 0.5, so each row starts half a
        ' character unit below the rule drawn after the previous Print.
        Prt.CurrentY = Prt.CurrentY + 1 / 2
        Prt.Write(strMojiretsu)
        Prt.CurrentX = Prt.ScaleWidth / 2 - Prt.TextWidth(strValue) - Ups
        Prt.Print(strValue)
        Prt.Line(lineLeft, Prt.CurrentY, lineRight, Prt.CurrentY)

        '-----------DATA------------

        For i As Integer = 0 To 9
            Prt.CurrentX = xLeft
            Prt.CurrentY = Prt.CurrentY + 1 / 2
            Prt.Write(frmInput.lblTitle(i).Text)
            strMojiretsu = frmInput.txtInput(i).Text
            strValue = frmInput.lblTani(i).Text
            Prt.CurrentX = Prt.ScaleWidth / 2 - Prt.TextWidth(strMojiretsu) - 13
            Prt.Write(strMojiretsu)
            Prt.CurrentX = Prt.ScaleWidth / 2 - Prt.TextWidth(strValue) - Ups
            Prt.Print(strValue)
            lineLeft = xLeft
            lineRight = Prt.ScaleWidth / 2 - Ups
            Prt.Line(lineLeft, Prt.CurrentY, lineRight, Prt.CurrentY)
        Next

        '-----------Calculation Method------------
        strMojiretsu = frmInput.frMethod1.Text
        ' Methods 0 to 3 each get their own label. Any other value, including a negative one,
        ' prints res_print_019.
        If g_InData.method = 0 Then
            strValue = My.Resources.res_print_015
        ElseIf g_InData.method = 1 Then
            strValue = My.Resources.res_print_016
        ElseIf g_InData.method = 2 Then
            strValue = My.Resources.res_print_017
        ElseIf g_InData.method = 3 Then
            strValue = My.Resources.res_print_018
        Else
            strValue = My.Resources.res_print_019
        End If

        Prt.CurrentX = xLeft
        Prt.CurrentY = Prt.CurrentY + 1 / 2
        Prt.Write(strMojiretsu)
        Prt.CurrentX = Prt.ScaleWidth / 2 - Prt.TextWidth(strValue) - Ups
        Prt.Print(strValue)
        lineLeft = xLeft
        lineRight = Prt.ScaleWidth / 2 - Ups
        Prt.Line(lineLeft, Prt.CurrentY, lineRight, Prt.CurrentY)

        '-----------Controller------------
        strMojiretsu = frmInput.frController.Text
        ' Only controller value 1 prints the caption of the second option. Every other value, 0
        ' included, prints the first one.
        If g_InData.controller = 1 Then
            strValue = frmInput.opController(1).Text
        Else
            strValue = frmInput.opController(0).Text
        End If

        Prt.CurrentX = xLeft
        Prt.CurrentY = Prt.CurrentY + 1 / 2
        Prt.Write(strMojiretsu)
        Prt.CurrentX = Prt.ScaleWidth / 2 - Prt.TextWidth(strValue) - Ups
        Prt.Print(strValue)
        lineLeft = xLeft
        lineRight = Prt.ScaleWidth / 2 - Ups
        Prt.Line(lineLeft, Prt.CurrentY, lineRight, Prt.CurrentY)

        '---Analysis  hint ---
        Prt.FontSize = 16
        Prt.FontBold = True

        ' The sensor section title is fixed at row 34 whatever the height of the input table
        ' above.
        Prt.CurrentY = 34
        strMojiretsu = My.Resources.res_print_020

        iMessageWid = Prt.TextWidth(strMojiretsu) / 2
        Prt.CurrentX = Prt.ScaleWidth / 2 - iMessageWid

        Prt.Write(strMojiretsu)

        Prt.CurrentX = xLeft
        ' Write left CurrentY at the title's top, so adding half the text height puts the flanking
        ' rules at the title's vertical middle.
        Prt.CurrentY = Prt.CurrentY + Prt.TextHeight(strMojiretsu) / 2

        Prt.DrawWidth = 6

        ' Both rules stop 2 units short of the title. With a 96-unit page and a half-width of 8,
        ' the left rule runs from 10 to 38 and the right rule from 58 to 86.
        Prt.Line(Prt.CurrentX, Prt.CurrentY, Prt.ScaleWidth / 2 - iMessageWid - 2, Prt.CurrentY)
        Prt.Line(Prt.ScaleWidth / 2 + iMessageWid + 2, Prt.CurrentY, (Prt.ScaleWidth - xLeft), Prt.CurrentY)

        '-------------------- T2 ---------------------------
        T2 = 59.5
        If (g_Type = 2) Then
            T2 = T2 - 2
        End If

        Prt.DrawWidth = 4
        ' The True argument draws a rectangle with these two corners, giving an 80-unit-wide frame
        ' from column 10 to column 90.
        Prt.Line(xLeft, 36.5, xLeft + 80, T2, 0, True)

        Prt.DrawWidth = 2
        ' Heavy column dividers run the full height from the top of the frame. The thin ones below
        ' start at 38.5, under the group-heading line, and split the groups into sub-columns.
        Prt.Line(xLeft + 10, 36.5, xLeft + 10, T2)
        Prt.Line(xLeft + 34, 36.5, xLeft + 34, T2)
        Prt.Line(xLeft + 55, 36.5, xLeft + 55, T2)
        Prt.Line(xLeft + 71, 36.5, xLeft + 71, T2)

        Prt.DrawWidth = 1
        Prt.Line(xLeft + 18, 38.5, xLeft + 18, T2)
        Prt.Line(xLeft + 26, 38.5, xLeft + 26, T2)
        Prt.Line(xLeft + 41, 38.5, xLeft + 41, T2)
        Prt.Line(xLeft + 48, 38.5, xLeft + 48, T2)
        Prt.Line(xLeft + 63, 38.5, xLeft + 63, T2)

        Prt.DrawWidth = 2
        ' This horizontal rule at 38.5 starts at column 10, so the first column's heading spans
        ' both heading rows.
        Prt.Line(xLeft + 10, 38.5, xLeft + 80, 38.5)
        lastRow = 8
        If g_Type = 2 Then
            lastRow = 7
        End If
        ' With lastRow 8 this draws 9 rules, at 41.5, 43.5 … 57.5, one at the top of each data
        ' row. The bottom of the last row is the frame edge at T2.
        For i As Integer = 0 To lastRow
            Prt.Line(xLeft, 41.5 + i * 2, (xLeft + 80), 41.5 + i * 2)
        Next

        '------------------------------------

        Prt.FontSize = My.Resources.res_print_font_size_title
        Prt.FontBold = False
        Prt.CurrentY = 37
        Prt.CurrentX = xLeft + My.Resources.res_print_offset_002
        Prt.Write(My.Resources.res_print_021)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_003
        Prt.Write(My.Resources.res_print_022)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_004
        Prt.Write(My.Resources.res_print_023)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_005
        Prt.Write(My.Resources.res_print_024)

        Prt.CurrentY = 39
        Prt.CurrentX = xLeft + My.Resources.res_print_offset_006
        Prt.Write(My.Resources.res_print_025)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_007
        Prt.Write(My.Resources.res_print_026)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_008
        Prt.Write(My.Resources.res_print_027)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_009
        Prt.Write(My.Resources.res_print_028)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_010
        Prt.Write(My.Resources.res_print_029)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_011
        Prt.Write(My.Resources.res_print_030)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_012
        Prt.Write(My.Resources.res_print_031)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_013
        Prt.Write(My.Resources.res_print_032)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_014
        Prt.Write("S")

        Prt.CurrentY = 40
        ' Force headings show kgf when g_Tani is 0 and N otherwise. The data loop below converts
        ' to N only when g_Tani is exactly 1.
        If g_Tani = 0 Then
            Prt.CurrentX = xLeft + My.Resources.res_print_offset_015
            Prt.Write("[" & My.Resources.res_unit_kgf & "]")

            Prt.CurrentX = xLeft + My.Resources.res_print_offset_016
            Prt.Write("[" & My.Resources.res_unit_kgf & "]")

            Prt.CurrentX = xLeft + My.Resources.res_print_offset_017
            Prt.Write("[" & My.Resources.res_unit_kgf & "]")
        Else
            Prt.CurrentX = xLeft + My.Resources.res_print_offset_018
            Prt.Write("[" & My.Resources.res_unit_n & "]")

            Prt.CurrentX = xLeft + My.Resources.res_print_offset_019
            Prt.Write("[" & My.Resources.res_unit_n & "]")

            Prt.CurrentX = xLeft + My.Resources.res_print_offset_020
            Prt.Write("[" & My.Resources.res_unit_n & "]")
        End If

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_021
        Prt.Write("[" & My.Resources.res_unit_mm & "]")

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_022
        Prt.Write("[" & My.Resources.res_unit_mm & "]")

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_023
        Prt.Write("[" & My.Resources.res_unit_mm & "]")

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_024
        Prt.Write("[" & My.Resources.res_unit_v & "]")

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_025
        Prt.Write("[" & My.Resources.res_unit_v & "]")

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_026
        Prt.Write("[" & My.Resources.res_unit_t & "]")

        '-------------------------------------------------------
        'Slider sensitivity, 300MM and Brake

        rowCount = 9
        ' Type 2 has one sensor fewer. This count must agree with lastRow and the type 2 offsets
        ' of T2, and SensName, g_Ft and the other per-sensor arrays need at least this many
        ' entries.
        If g_Type = 2 Then
            rowCount = 8
        End If

        '------------------------ data -----------------------------------
        For j As Integer = 0 To rowCount - 1

            ' Str puts a leading space before a positive number, and Right(…, 1) keeps its last
            ' digit. For example, j = 0 gives Str(1) = " 1", which becomes "1", so row labels run
            ' 1 to 9, and SensName must have an entry for each row printed.
            strMojiretsu = Right(Str(j + 1), 1) & " " & g_SensData(g_Type).SensName(j)
            Prt.CurrentX = xLeft + 1
            ' The text sits half a unit below the row's top rule at 41.5 + j * 2.
            Prt.CurrentY = 42 + j * 2
            Prt.Write(strMojiretsu)

            '--- Ft
            Prt.CurrentX = xLeft + 11
            If g_Tani = 1 Then
                ' kgf is multiplied by 9.8 to give N, with no decimals, and padded to 5
                ' characters. For example, 12.3 kgf gives "121", which becomes "  121". A value
                ' wider than the field loses its leading digits.
                strValue = Right("    " & Format(g_Ft(j) * 9.8, "0"), 5)
            Else
                ' Without conversion the value keeps one decimal in a 6-character field. For
                ' example, 12.3 gives "   12.3", which becomes "  12.3".
                strValue = Right("   " & Format(g_Ft(j), "0.0"), 6)
            End If

            Prt.Write(strValue)

            '--- Fr
            Prt.CurrentX = xLeft + 19
            If g_Tani = 1 Then
                strValue = Right("    " & Format(g_Fr(j) * 9.8, "0"), 5)
            Else
                strValue = Right("   " & Format(g_Fr(j), "0.0"), 6)
            End If
            Prt.Write(strValue)

            '--- P0
            Prt.CurrentX = xLeft + 27
            If g_Tani = 1 Then
                strValue = Right("    " & Format(g_P(j) * 9.8, "0"), 5)
            Else
                strValue = Right("   " & Format(g_P(j), "0.0"), 6)
            End If
            Prt.Write(strValue)

            Prt.CurrentX = xLeft + 35
            ' The three Z columns use two decimals in a 5-character field, so 0.5 prints as "
            ' 0.50".
            strValue = Right(" " & Format(g_Zt(j), "0.00"), 5)
            Prt.Write(strValue)

            Prt.CurrentX = xLeft + 42
            strValue = Right(" " & Format(g_Zr(j), "0.00"), 5)
            Prt.Write(strValue)

            Prt.CurrentX = xLeft + 49
            strValue = Right(" " & Format(g_Zs(j), "0.00"), 5)
            Prt.Write(strValue)

            Prt.CurrentX = xLeft + 56
            ' The V columns divide by 1000 and keep three decimals. For example, 1234 gives
            ' "1.234", which becomes " 1.234".
            strValue = Right(" " & Format(g_Vt(j) / 1000, "0.000"), 6)
            Prt.Write(strValue)

            Prt.CurrentX = xLeft + 64
            strValue = Right(" " & Format(g_Vr(j) / 1000, "0.000"), 6)
            Prt.Write(strValue)

            Prt.CurrentX = xLeft + 73
            strValue = Right("  " & Format(g_S(j), "0.0"), 5)
            Prt.Write(strValue)

        Next

        '---------------------------------------------------------------
        '-------------------- draw for line x --------------------------
        For i As Integer = 0 To (rowCount - 1)
            Dim T1 As Double
            ' The top edge of row i, matching the grid lines drawn above.
            T1 = 41.5 + i * 2

            '//--- Rf check
            If SensCheckSub(0, i, 4) = False Then
                Prt.Line(xLeft + 41, T1, xLeft + 48, T1 + 2)
                Prt.Line(xLeft + 41, T1 + 2, xLeft + 48, T1)
            End If
            If SensCheckSub(0, i, 5) = False Then
                Prt.Line(xLeft + 48, T1, xLeft + 55, T1 + 2)
                Prt.Line(xLeft + 48, T1 + 2, xLeft + 55, T1)
            End If

            '//--- V0 slider check
            If SensCheckSub(0, i, 7) = False Then
                Prt.Line(xLeft + 63, T1, xLeft + 71, T1 + 2)
                Prt.Line(xLeft + 63, T1 + 2, xLeft + 71, T1)
            End If
            '//--- Brake check
            If SensCheckSub(0, i, 8) = False Then
                Prt.Line(xLeft + 71, T1, xLeft + 80, T1 + 2)
                Prt.Line(xLeft + 71, T1 + 2, xLeft + 80, T1)
            End If

            '-----
            If SensCheckSub(0, i, 2) = False Then
                Prt.Line(xLeft + 2, T1, xLeft + 9, T1 + 2)
                Prt.Line(xLeft + 2, T1 + 2, xLeft + 9, T1)
            End If

            '=----------------
            If SensCheckSub(0, i, 0) = False Then
                Prt.Line(xLeft + 10, T1, xLeft + 18, T1 + 2)
                Prt.Line(xLeft + 10, T1 + 2, xLeft + 18, T1)
            End If


            '--- check of Rf------
            If SensCheck(0, i) Then
                ' Four lines form a rectangle inset 0.5 units inside the row, boxing the whole row
                ' when SensCheck is true.
                Prt.Line(xLeft + 0.5, T1 + 0.5, xLeft + 79.5, T1 + 0.5)
                Prt.Line(xLeft + 0.5, T1 + 1.5, xLeft + 79.5, T1 + 1.5)
                Prt.Line(xLeft + 0.5, T1 + 0.5, xLeft + 0.5, T1 + 1.5)
                Prt.Line(xLeft + 79.5, T1 + 0.5, xLeft + 79.5, T1 + 1.5)

            End If

        Next


        '
        '//---- Check Data 1
        T2 = 60
        If g_Type = 2 Then
            T2 = 58
        End If
        Prt.FontBold = False
        Prt.FontSize = 9
        Prt.CurrentX = xLeft + 2
        Prt.CurrentY = T2
        Prt.Write(My.Resources.res_print_033)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_027
        Prt.CurrentY = T2
        Prt.Write(My.Resources.res_check_003 & " 0.65 or 0.7 or 0.8")

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_029
        Prt.CurrentY = T2
        ' Vr's limit is divided by 1000 with three decimals, matching the V columns of the table.
        ' The S limits print as whole numbers.
        strMojiretsu = My.Resources.res_check_001 & Format(g_Limit_Vr_Max / 1000, "0.000") & "  " & Format(g_Limit_S_Min, "0") & My.Resources.res_check_002 & Format(g_Limit_S_Max, "0")
        Prt.Write(strMojiretsu)

        '===========================================================

        Prt = Nothing

        Exit Sub

' Any runtime error above jumps here. Whatever was already drawn stays on the page, the rest is
' skipped, and the message is shown.
L0:
        MsgBox(My.Resources.res_msg_005)

    End Sub

    ''' <summary>
    ''' Lays out the second sheet in character units: the same header block, then a 9-row table (8
    ''' for type 2) from row 4.5 to row 27.5, with a one-line message below it.
    ''' </summary>
    Public Sub PrtResult2(ByRef ap_printer As PowerPacks.Printing.Compatibility.VB6.Printer)

        On Error GoTo L0

        Dim Prt As PowerPacks.Printing.Compatibility.VB6.Printer = ap_printer
        Prt.ScaleMode = VB6.ScaleModeConstants.vbCharacters

        Dim xLeft As Integer
        Dim strOpeName As String

        xLeft = 10
        strOpeName = "PL-0100.V-040"

        '-----------------------------
        Dim strMojiretsu As String
        Dim iMessageWid As Double
        Prt.FontName = My.Resources.res_print_font
        ' DrawStyle 0 gives solid lines for the whole table.
        Prt.DrawStyle = 0  'vbSolid

        Prt.FontSize = 16
        Prt.FontBold = True
        Prt.CurrentY = 2
        strMojiretsu = My.Resources.res_print_034
        iMessageWid = Prt.TextWidth(strMojiretsu) / 2
        Prt.CurrentX = Prt.ScaleWidth / 2 - iMessageWid

        Prt.Write(strMojiretsu)

        Prt.CurrentX = xLeft
        ' Write left CurrentY at row 2, so adding half the text height puts the rules at the
        ' title's middle. Unlike the first sheet, the title is flanked by rules, not underlined.
        Prt.CurrentY = Prt.CurrentY + Prt.TextHeight(strMojiretsu) / 2

        Prt.DrawWidth = 6

        Prt.Line(Prt.CurrentX, Prt.CurrentY, Prt.ScaleWidth / 2 - iMessageWid - 2, Prt.CurrentY)
        Prt.Line(Prt.ScaleWidth / 2 + iMessageWid + 2, Prt.CurrentY, (Prt.ScaleWidth - xLeft), Prt.CurrentY)
        Prt.FontBold = False

        Prt.FontSize = 9
        Prt.CurrentX = xLeft + My.Resources.res_print_offset_001
        Prt.CurrentY = 1
        Prt.Write(My.Resources.res_print_002)

        Prt.FontSize = 9
        Prt.CurrentX = xLeft + My.Resources.res_print_offset_001
        Prt.CurrentY = 2
        Prt.Write(strOpeName)

        '=====================================================================
        Prt.FontBold = True

        Dim T2 As Single
        ' The table bottom is 9.5 + 9 * 2 = 27.5 for nine rows, or 25.5 for the eight rows of type
        ' 2.
        T2 = 27.5
        If (g_Type = 2) Then
            T2 -= 2
        End If

        Prt.DrawWidth = 4

        Prt.Line(xLeft, 4.5, xLeft + 77, T2, 0, True)

        Prt.DrawWidth = 2
        ' The heavy dividers split the columns into groups. The thin ones at 32 and 49 start at
        ' row 7, below the shared group heading, and split two groups into sub-columns.
        Prt.Line(xLeft + 10, 4.5, xLeft + 10, T2)
        Prt.Line(xLeft + 21.5, 4.5, xLeft + 21.5, T2)
        Prt.Line(xLeft + 42, 4.5, xLeft + 42, T2)
        Prt.Line(xLeft + 56, 4.5, xLeft + 56, T2)
        Prt.Line(xLeft + 68, 4.5, xLeft + 68, T2)

        Prt.DrawWidth = 1
        Prt.Line(xLeft + 32, 7, xLeft + 32, T2)
        Prt.Line(xLeft + 49, 7, xLeft + 49, T2)

        Prt.DrawWidth = 4
        Prt.Line(xLeft, 4.5, xLeft + 77, T2, 0, True)
        Prt.DrawWidth = 1
        ' This rule at row 7 starts at column 21.5, so the first two columns keep a heading that
        ' spans both heading rows.
        Prt.Line(xLeft + 21.5, 7, xLeft + 77, 7)


        Prt.DrawWidth = 2
        Dim lastRow As Integer
        lastRow = 8
        If (g_Type = 2) Then
            lastRow = 7
        End If
        ' One rule at the top of each data row, from 9.5 in steps of 2. The last row's bottom edge
        ' is the frame at T2.
        For i As Integer = 0 To lastRow
            Prt.Line(xLeft, 9.5 + i * 2, (xLeft + 77), 9.5 + (i) * 2)
        Next


        Prt.FontSize = My.Resources.res_print_font_size_title
        Prt.FontBold = False
        Prt.CurrentY = 5.5
        Prt.CurrentX = xLeft + My.Resources.res_print_offset_030
        Prt.Write(My.Resources.res_print_035)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_031
        Prt.Write(My.Resources.res_print_036)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_032
        Prt.Write(My.Resources.res_print_037)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_033
        Prt.Write(My.Resources.res_print_038)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_034
        Prt.Write(My.Resources.res_print_039)


        Prt.CurrentY = 7.5
        Prt.CurrentX = xLeft + My.Resources.res_print_offset_035
        Prt.Write(My.Resources.res_print_040)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_036
        Prt.Write(My.Resources.res_print_041)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_037
        Prt.Write(My.Resources.res_print_042)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_038
        Prt.Write(My.Resources.res_print_043)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_039
        ' Selects the unit heading: res_print_044 when g_Tani is 0, res_print_045 for any other
        ' value.
        If g_Tani = 0 Then
            Prt.Write(My.Resources.res_print_044)
        Else
            Prt.Write(My.Resources.res_print_045)
        End If

        ' Rows 7.2 and 8.2 stack two short heading lines inside the sub-columns, below the row-7
        ' rule.
        Prt.CurrentY = 7.2
        Prt.CurrentX = xLeft + My.Resources.res_print_offset_040
        Prt.Write(My.Resources.res_print_046)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_041
        Prt.Write(My.Resources.res_print_047)

        Prt.CurrentY = 8.2
        Prt.CurrentX = xLeft + My.Resources.res_print_offset_042
        Prt.Write(My.Resources.res_print_048)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_043
        Prt.Write(My.Resources.res_print_049)


        '-------------------------------------
        ' ----------- Data 1 -----------------
        '-------------------------------------
        Prt.FontSize = My.Resources.res_print_font_size_title


        Dim rowCount As Integer
        rowCount = 9

        If (g_Type = 2) Then
            rowCount = 8
        End If

        For j As Integer = 0 To rowCount - 1

            strMojiretsu = Right(Str(j + 1), 1) & " " & g_SensData(g_Type).SensName(j)
            Prt.CurrentX = xLeft + 1
            ' Text rows sit half a unit below their rules at 9.5 + j * 2.
            Prt.CurrentY = 10 + j * 2
            Prt.Write(strMojiretsu)

            '-------F1
            Prt.CurrentX = xLeft + 13
            ' F1, F2 and F3 print unconverted, with one decimal in 5 characters. For example, 8.25
            ' gives "8.3", which becomes "  8.3".
            strMojiretsu = Right("  " & Format(g_F1(j), "0.0"), 5)
            Prt.Write(strMojiretsu)

            '---F2
            Prt.CurrentX = xLeft + 24
            strMojiretsu = Right("  " & Format(g_F2(j), "0.0"), 5)
            Prt.Write(strMojiretsu)

            '---F3
            Prt.CurrentX = xLeft + 34
            strMojiretsu = Right("  " & Format(g_F3(j), "0.0"), 5)
            Prt.Write(strMojiretsu)

            '---F4
            Prt.CurrentX = xLeft + 43
            ' A ratio is printed only when the divisor is non-zero. For example, F1 = 12 and F2 =
            ' 8 give 1.5, which prints as " 1.50". A zero F2 prints " 0.00" instead of dividing.
            If g_F2(j) <> 0 Then
                strMojiretsu = Right(" " & Format(g_F1(j) / g_F2(j), "0.00"), 5)
            Else
                strMojiretsu = " " & "0.00"
            End If
            Prt.Write(strMojiretsu)

            '---F5
            Prt.CurrentX = xLeft + 50
            If g_F3(j) <> 0 Then
                strMojiretsu = Right(" " & Format(g_F1(j) / g_F3(j), "0.00"), 5)
            Else
                strMojiretsu = " " & "0.00"
            End If

            Prt.Write(strMojiretsu)

            '---e
            Prt.CurrentX = xLeft + 60
            strMojiretsu = Right("  " & Format(g_E(j), "0.00"), 6)
            Prt.Write(strMojiretsu)

            '---PB
            Prt.CurrentX = xLeft + 69
            ' PB is converted with 9.8 and printed with one decimal only when g_Tani is 1.
            ' Otherwise it keeps two decimals. Both fit a 5-character field.
            If g_Tani = 1 Then
                strMojiretsu = Right("  " & Format(g_PB(j) * 9.8, "0.0"), 5)
            Else
                strMojiretsu = Right("  " & Format(g_PB(j), "0.00"), 5)
            End If
            Prt.Write(strMojiretsu)

        Next
        '-----------------------------
        ' Draw each kind

        For i As Integer = 0 To (rowCount - 1)
            Dim T1 As Double
            T1 = 9.5 + i * 2
            '//--- F2 check
            If SensCheckSub(1, i, 3) = False Then
                Prt.Line(xLeft + 42, T1, xLeft + 49, T1 + 2)
                Prt.Line(xLeft + 42, T1 + 2, xLeft + 49, T1)
            End If

            '//--- F3(i) check
            If SensCheckSub(1, i, 4) = False Then
                Prt.Line(xLeft + 49, T1, xLeft + 56, T1 + 2)
                Prt.Line(xLeft + 49, T1 + 2, xLeft + 56, T1)
            End If

            '--- check of F1
            If SensCheck(1, i) Then
                ' The same inset row box as on the first sheet, here 76 units wide to fit the
                ' 77-unit frame.
                Prt.Line(xLeft + 0.5, T1 + 0.5, xLeft + 76.5, T1 + 0.5)
                Prt.Line(xLeft + 0.5, T1 + 1.5, xLeft + 76.5, T1 + 1.5)
                Prt.Line(xLeft + 0.5, T1 + 0.5, xLeft + 0.5, T1 + 1.5)
                Prt.Line(xLeft + 76.5, T1 + 0.5, xLeft + 76.5, T1 + 1.5)
            End If

        Next
        '-------------------------------------
        '------------- message --------------
        '-------------------------------------
        Prt.FontBold = False
        Prt.FontSize = 9

        Dim t3 As Single
        ' The message row sits half a unit below the table bottom (28 against 27.5) and moves up 2
        ' units for type 2.
        t3 = 28
        If (g_Type = 2) Then
            t3 = t3 - 2
        End If

        Prt.CurrentY = t3
        Prt.CurrentX = xLeft + My.Resources.res_print_offset_044
        Prt.Write(My.Resources.res_print_051)

        Prt.CurrentX = xLeft + My.Resources.res_print_offset_045
        Prt.Write(My.Resources.res_check_004)

        Prt = Nothing

        Exit Sub

L0:
        ' The handler clears the local reference before showing the message, and returns without
        ' finishing the drawing.
        Prt = Nothing
        MsgBox(My.Resources.res_msg_005)

    End Sub


    ''' <summary>
    ''' Draws a sketch in millimetres: an 80 mm frame, a block and a cross mark rotated by gamma, a
    ''' 10 mm circle shifted along the rotated axis by half of L, two arms set by alpha and beta
    ''' with an arrow between them, and two dotted quarter-arc pairs. Later parts are placed
    ''' relative to a moved origin, so the order of the ScaleLeft and ScaleTop changes matters.
    ''' </summary>
    Public Sub PrtImage(ByRef ap_printer As PowerPacks.Printing.Compatibility.VB6.Printer)

        On Error GoTo L0

        Dim PI180 As Double
        ' Factor that turns the integer degree values into the radians Math.Sin, Math.Cos and
        ' Circle expect.
        PI180 = g_PI / 180

        Dim alpha As Integer
        Dim beta As Integer
        Dim gamma As Integer

        Dim Prt As PowerPacks.Printing.Compatibility.VB6.Printer = ap_printer

        alpha = g_InData.alpha
        beta = g_InData.beta
        gamma = g_InData.gamma

        Dim L As Double = g_InData.L

        ' Fixed sizes in millimetres. The derived constants work out to p_kiri2 = 7 + 2 = 9,
        ' p_kiri3 = 4 - 2 = 2 and p_arcR2 = 24.
        Const p_im1 As Integer = 80
        Const p_im2 As Integer = 20
        Const p_im2_w As Integer = 24
        Const p_mem1 As Integer = 10
        Const p_rod1 As Integer = 4
        Const p_sumL As Integer = 7
        Const p_martW As Integer = 4
        Const p_kiri2 As Integer = p_sumL + p_martW / 2
        Const p_kiri3 As Integer = p_rod1 - p_martW / 2
        Const p_arcR1 As Integer = 26
        Const p_arcR2 As Integer = p_arcR1 - 2

        ' The start point is set in whatever scale is current, before the switch to millimetres,
        ' at half the page width and 12 units down.
        Prt.CurrentX = Prt.ScaleWidth / 2
        Prt.CurrentY = 12

        ' Every coordinate below is in millimetres.
        Prt.ScaleMode = VB6.ScaleModeConstants.vbMillimeters

        ' With ScaleLeft and ScaleTop at zero before this, setting them to the negated current
        ' position makes that point the new origin (0, 0).
        Prt.ScaleLeft = -Prt.CurrentX
        Prt.ScaleTop = -Prt.CurrentY

        Prt.DrawWidth = 8
        ' The True argument draws an 80 mm square from the origin rather than a diagonal line.
        Prt.Line(0, 0, (p_im1), p_im1, 0, True)
        ' Moving the scale edges back by a further 40 mm puts the origin at the centre of the
        ' square, so the drawing below runs from -40 to 40 on both axes.
        Prt.ScaleLeft = Prt.ScaleLeft - p_im1 / 2
        Prt.ScaleTop = Prt.ScaleTop - p_im1 / 2

        Prt.DrawWidth = 2
        Dim yEnd As Double
        Dim xEnd As Double
        Dim xStart As Double
        Dim yStart As Double
        If g_InData.fulcrum = 0 Then
            ' Each point is an offset a along the turned axis and b across it, rotated by gamma: x
            ' = a·sin + b·cos, y = a·cos − b·sin. With gamma 0 this segment runs at y = 24 from x =
            ' 7 to x = 11, because y grows down the page.
            xStart = (p_im2 + p_rod1) * Math.Sin(gamma * PI180) + (p_sumL * Math.Cos(gamma * PI180))
            yStart = (p_im2 + p_rod1) * Math.Cos(gamma * PI180) - (p_sumL * Math.Sin(gamma * PI180))
            xEnd = ((p_im2 + p_rod1) * Math.Sin(gamma * PI180) + ((p_sumL + p_martW) * Math.Cos(gamma * PI180)))
            yEnd = (p_im2 + p_rod1) * Math.Cos(gamma * PI180) - ((p_sumL + p_martW) * Math.Sin(gamma * PI180))
            Prt.Line(xStart, yStart, xEnd, yEnd)


            ' With gamma 0 this is a vertical stroke from (9, 22) to (9, 26). It crosses the
            ' horizontal stroke from (7, 24) to (11, 24) at its midpoint, so the two form a small
            ' cross.
            xStart = (p_im2 + p_kiri3) * Math.Sin(gamma * PI180) + (p_kiri2 * Math.Cos(gamma * PI180))
            yStart = (p_im2 + p_kiri3) * Math.Cos(gamma * PI180) - (p_kiri2 * Math.Sin(gamma * PI180))
            xEnd = ((p_im2 + p_kiri3 + p_martW) * Math.Sin(gamma * PI180) + (p_kiri2 * Math.Cos(gamma * PI180)))
            yEnd = (p_im2 + p_kiri3 + p_martW) * Math.Cos(gamma * PI180) - (p_kiri2 * Math.Sin(gamma * PI180))
            Prt.Line(xStart, yStart, xEnd, yEnd)

        Else
            ' Negating gamma and flipping the sign of the across-offsets draws the exact left–right
            ' mirror (x → −x) of the fulcrum 0 parts. L is negated so the circle offset below
            ' mirrors too.
            gamma = -1 * gamma
            L = -1 * L

            xStart = (p_im2 + p_rod1) * Math.Sin(gamma * PI180) - (p_sumL * Math.Cos(gamma * PI180))
            yStart = (p_im2 + p_rod1) * Math.Cos(gamma * PI180) + (p_sumL * Math.Sin(gamma * PI180))
            xEnd = ((p_im2 + p_rod1) * Math.Sin(gamma * PI180) - ((p_sumL + p_martW) * Math.Cos(gamma * PI180)))
            yEnd = (p_im2 + p_rod1) * Math.Cos(gamma * PI180) + ((p_sumL + p_martW) * Math.Sin(gamma * PI180))
            Prt.Line(xStart, yStart, xEnd, yEnd)


            xStart = (p_im2 + p_kiri3) * Math.Sin(gamma * PI180) - (p_kiri2 * Math.Cos(gamma * PI180))
            yStart = (p_im2 + p_kiri3) * Math.Cos(gamma * PI180) + (p_kiri2 * Math.Sin(gamma * PI180))
            xEnd = ((p_im2 + p_kiri3 + p_martW) * Math.Sin(gamma * PI180) - (p_kiri2 * Math.Cos(gamma * PI180)))
            yEnd = (p_im2 + p_kiri3 + p_martW) * Math.Cos(gamma * PI180) + (p_kiri2 * Math.Sin(gamma * PI180))
            Prt.Line(xStart, yStart, xEnd, yEnd)

        End If

        Prt.DrawWidth = 4
        ' The four lines below form a 24 × 10 mm rectangle in rotated coordinates. With gamma 0
        ' its corners are (-12, 20) and (12, 30), both sides of the rotated axis.
        xStart = (p_im2) * Math.Sin(gamma * PI180) - (p_im2_w / 2 * Math.Cos(gamma * PI180))
        yStart = (p_im2) * Math.Cos(gamma * PI180) + (p_im2_w / 2 * Math.Sin(gamma * PI180))
        xEnd = (((p_im2)) * Math.Sin(gamma * PI180) + (p_im2_w / 2 * Math.Cos(gamma * PI180)))
        yEnd = (p_im2) * Math.Cos(gamma * PI180) - (p_im2_w / 2 * Math.Sin(gamma * PI180))
        Prt.Line(xStart, yStart, xEnd, yEnd)

        xStart = (p_im2 + p_mem1) * Math.Sin(gamma * PI180) - (p_im2_w / 2 * Math.Cos(gamma * PI180))
        yStart = (p_im2 + p_mem1) * Math.Cos(gamma * PI180) + (p_im2_w / 2 * Math.Sin(gamma * PI180))
        xEnd = (((p_im2 + p_mem1)) * Math.Sin(gamma * PI180) + (p_im2_w / 2 * Math.Cos(gamma * PI180)))
        yEnd = (p_im2 + p_mem1) * Math.Cos(gamma * PI180) - (p_im2_w / 2 * Math.Sin(gamma * PI180))
        Prt.Line(xStart, yStart, xEnd, yEnd)


        xStart = (p_im2) * Math.Sin(gamma * PI180) - (p_im2_w / 2 * Math.Cos(gamma * PI180))
        yStart = (p_im2) * Math.Cos(gamma * PI180) + (p_im2_w / 2 * Math.Sin(gamma * PI180))
        xEnd = (((p_im2 + p_mem1)) * Math.Sin(gamma * PI180) - (p_im2_w / 2 * Math.Cos(gamma * PI180)))
        yEnd = (p_im2 + p_mem1) * Math.Cos(gamma * PI180) + (p_im2_w / 2 * Math.Sin(gamma * PI180))
        Prt.Line(xStart, yStart, xEnd, yEnd)

        xStart = (p_im2) * Math.Sin(gamma * PI180) + (p_im2_w / 2 * Math.Cos(gamma * PI180))
        yStart = (p_im2) * Math.Cos(gamma * PI180) - (p_im2_w / 2 * Math.Sin(gamma * PI180))
        xEnd = (((p_im2 + p_mem1)) * Math.Sin(gamma * PI180) + (p_im2_w / 2 * Math.Cos(gamma * PI180)))
        yEnd = (p_im2 + p_mem1) * Math.Cos(gamma * PI180) - (p_im2_w / 2 * Math.Sin(gamma * PI180))
        Prt.Line(xStart, yStart, xEnd, yEnd)

        xStart = (p_im2 + p_mem1) * Math.Sin(gamma * PI180) - ((p_im2_w / 2 + 6) * Math.Cos(gamma * PI180))
        yStart = (p_im2 + p_mem1) * Math.Cos(gamma * PI180) + ((p_im2_w / 2 + 6) * Math.Sin(gamma * PI180))
        xEnd = (((p_im2 + p_mem1)) * Math.Sin(gamma * PI180) + ((p_im2_w / 2 + 6) * Math.Cos(gamma * PI180)))
        yEnd = (p_im2 + p_mem1) * Math.Cos(gamma * PI180) - ((p_im2_w / 2 + 6) * Math.Sin(gamma * PI180))
        Prt.Line(xStart, yStart, xEnd, yEnd)

        Dim x1, y1 As Integer
        Dim T2 As Double

        ' Half of L is clamped to ±10 mm so the circle stays inside the frame. For example, L 30
        ' gives 15, clamped to 10, while L -8 gives -4.
        T2 = 0.5 * L
        Const p_imL As Double = 10
        If T2 > p_imL Then T2 = p_imL
        If T2 < p_imL * -1 Then T2 = p_imL * -1

        ' The circle centre moves along the rotated across-axis. Storing it in Integer variables
        ' rounds it to whole millimetres.
        x1 = (-T2 * Math.Cos(gamma * PI180))
        y1 = (T2 * Math.Sin(gamma * PI180))


        Prt.Circle(x1, y1, p_mem1)
        Prt.DrawWidth = 1
        Prt.DrawStyle = 1   '//---vbdash

        ' This dashed line is vertical on the page, through the circle centre, and spans the frame
        ' height. Unlike the two axis lines below, it is not rotated.
        Prt.Line(x1, -p_im1 / 2, x1, p_im1 / 2)

        ' A dashed line through the frame centre along the rotated across-axis, 80 mm long.
        xStart = (-40 * Math.Cos(gamma * PI180))
        yStart = (40 * Math.Sin(gamma * PI180))
        xEnd = ((40) * Math.Cos(gamma * PI180))
        yEnd = -40 * Math.Sin(gamma * PI180)

        Prt.Line(xStart, yStart, xEnd, yEnd)
        ' DrawStyle 3 switches the rotated main axis to a dash-dot pattern.
        Prt.DrawStyle = 3

        xStart = (-40 * Math.Sin(gamma * PI180))
        yStart = (-40 * Math.Cos(gamma * PI180))
        xEnd = ((40) * Math.Sin(gamma * PI180))
        yEnd = 40 * Math.Cos(gamma * PI180)
        Prt.Line(xStart, yStart, xEnd, yEnd)

        ' Moves the origin to the circle centre (x1, y1). The repeated axis line, the arms, the
        ' arrow and the arcs below are all drawn around it.
        Prt.ScaleLeft = Prt.ScaleLeft - x1
        Prt.ScaleTop = Prt.ScaleTop - y1

        Prt.DrawStyle = 1

        xStart = (-40 * Math.Sin(gamma * PI180))
        yStart = (-40 * Math.Cos(gamma * PI180))
        xEnd = ((40) * Math.Sin(gamma * PI180))
        yEnd = 40 * Math.Cos(gamma * PI180)
        Prt.Line(xStart, yStart, xEnd, yEnd)

        Prt.DrawStyle = 0

        Const lenS1 As Integer = 20
        Const LenS2 As Integer = 18
        Const LenS3 As Integer = 3
        Dim wR, wL As Integer

        Prt.DrawWidth = 4
        ' The fulcrum setting swaps which of alpha and beta sets the right-hand arm.
        If g_InData.fulcrum = 0 Then
            wR = alpha
            wL = beta
        Else
            wR = beta
            wL = alpha
        End If
        ' When alpha + beta is 180 or more, the arms start on the lower half of the circle and the
        ' arrow points up the page; otherwise they start on the upper half and it points down. For
        ' alpha = beta = 90, the arms run from (0, 10) to (20, 10) and to (-20, 10), and the arrow
        ' runs from (0, 0) to (0, -18).
        If ((alpha + beta) >= 180) Then

            xStart = (-p_mem1) * Math.Cos(wR * PI180)
            yStart = p_mem1 * Math.Sin(wR * PI180)
            xEnd = xStart + ((lenS1) * Math.Sin(wR * PI180))
            yEnd = yStart + ((lenS1) * Math.Cos(wR * PI180))
            Prt.Line(xStart, yStart, xEnd, yEnd)

            xStart = ((p_mem1) * Math.Cos(wL * PI180))
            yStart = p_mem1 * Math.Sin(wL * PI180)
            xEnd = xStart - ((lenS1) * Math.Sin(wL * PI180))
            yEnd = yStart + ((lenS1) * Math.Cos(wL * PI180))
            Prt.Line(xStart, yStart, xEnd, yEnd)


            xStart = 0
            yStart = 0
            xEnd = -1 * LenS2 * Math.Sin((wR - wL) / 2 * PI180)
            yEnd = -1 * LenS2 * Math.Cos((wR - wL) / 2 * PI180)
            Prt.Line(xStart, yStart, xEnd, yEnd)

            xStart = xEnd
            yStart = yEnd
            ' The two head strokes lie 45° either side of the shaft. When wR equals wL they end at
            ' about (∓2.12, -15.88), forming a head that points up.
            xEnd = xStart - (1 * LenS3 * Math.Sin(((0 - ((wR - wL))) / 2 + 45) * PI180))
            yEnd = yStart + (LenS3 * Math.Cos(((0 - ((wR - wL))) / 2 + 45) * PI180))
            Prt.Line(xStart, yStart, xEnd, yEnd)

            xEnd = xStart + LenS3 * Math.Sin(((((wR - wL))) / 2 + 45) * PI180)
            yEnd = yStart + LenS3 * Math.Cos(((((wR - wL))) / 2 + 45) * PI180)
            Prt.Line(xStart, yStart, xEnd, yEnd)
        Else
            xStart = (p_mem1) * Math.Cos(wR * PI180)
            yStart = -1 * p_mem1 * Math.Sin(wR * PI180)
            xEnd = xStart + ((lenS1) * Math.Sin(wR * PI180))
            yEnd = yStart + ((lenS1) * Math.Cos(wR * PI180))
            Prt.Line(xStart, yStart, xEnd, yEnd)

            xStart = (-1 * p_mem1) * Math.Cos(wL * PI180)
            yStart = (-1 * p_mem1) * Math.Sin(wL * PI180)
            xEnd = xStart - ((lenS1) * Math.Sin(wL * PI180))
            yEnd = yStart + ((lenS1) * Math.Cos(wL * PI180))
            Prt.Line(xStart, yStart, xEnd, yEnd)


            xStart = 0
            yStart = 0
            ' With wR = wL = 0 the arms run down from (10, 0) and (-10, 0) to y = 20, and this
            ' shaft runs from the centre to (0, 18). The arrow is tilted by half of wR - wL.
            xEnd = 1 * LenS2 * Math.Sin(((wR - wL)) / 2 * PI180)
            yEnd = LenS2 * Math.Cos(((wR - wL)) / 2 * PI180)
            Prt.Line(xStart, yStart, xEnd, yEnd)

            xStart = xEnd
            yStart = yEnd
            xEnd = xStart - (LenS3 * Math.Sin((((wR - wL)) / 2 + 45) * PI180))
            yEnd = yStart - (LenS3 * Math.Cos((((wR - wL)) / 2 + 45) * PI180))
            Prt.Line(xStart, yStart, xEnd, yEnd)

            xEnd = xStart + (LenS3 * Math.Sin(((0 - (wR - wL)) / 2 + 45) * PI180))
            yEnd = yStart - (LenS3 * Math.Cos(((0 - (wR - wL)) / 2 + 45) * PI180))
            Prt.Line(xStart, yStart, xEnd, yEnd)

        End If

        '//---LCM add offset
        While gamma >= 360
            ' This loop and the next one bring gamma into 0 to 359, so every Mod 360 below yields
            ' an arc angle between 0 and 2π. For example, gamma −30 becomes 330, and (180 + 330)
            ' Mod 360 = 150.
            gamma -= 360
        End While
        While gamma < 0
            gamma += 360
        End While

        ' DrawStyle 2 gives dotted arcs.
        Prt.DrawWidth = 1
        Prt.DrawStyle = 2

        ' Two concentric dotted arcs (radius 26 and 24) mark one quarter turn each. Fulcrum 0
        ' marks the quarters starting at 180° and 0°, the other fulcrum those starting at 270° and
        ' 90°, all turned by gamma.
        If g_InData.fulcrum = 0 Then
            '//--- with sega
            Prt.Circle(0, 0, p_arcR1, 0, ((180 + gamma) Mod 360) * PI180, ((270 + gamma) Mod 360) * PI180)
            ' Circle draws counter-clockwise from the start angle to the end angle, so a start
            ' above the end still gives a quarter turn. For example, gamma 100 gives 280° to 10°,
            ' passing through 0°.
            Prt.Circle(0, 0, p_arcR2, 0, ((180 + gamma) Mod 360) * PI180, ((270 + gamma) Mod 360) * PI180)

            '//--- without sega
            Prt.Circle(0, 0, p_arcR1, 0, ((0 + gamma) Mod 360) * PI180, ((90 + gamma) Mod 360) * PI180)
            Prt.Circle(0, 0, p_arcR2, 0, ((0 + gamma) Mod 360) * PI180, ((90 + gamma) Mod 360) * PI180)
        Else
            ' With gamma 0 the end angle (360 + 0) Mod 360 is 0, so this quarter runs from 270° to
            ' 0°.
            Prt.Circle(0, 0, p_arcR1, 0, ((270 + gamma) Mod 360) * PI180, ((360 + gamma) Mod 360) * PI180)
            Prt.Circle(0, 0, p_arcR2, 0, ((270 + gamma) Mod 360) * PI180, ((360 + gamma) Mod 360) * PI180)

            ' The second quarter for this fulcrum, 90° to 180° turned by gamma, lies opposite the
            ' first one.
            Prt.Circle(0, 0, p_arcR1, 0, ((90 + gamma) Mod 360) * PI180, ((180 + gamma) Mod 360) * PI180)
            Prt.Circle(0, 0, p_arcR2, 0, ((90 + gamma) Mod 360) * PI180, ((180 + gamma) Mod 360) * PI180)

        End If
        ' Clears only the local reference. The caller's printer object is still open for further
        ' output.
        Prt = Nothing

        Exit Sub

' Any error, including one from a Math call or a Circle argument, ends the sketch where it stands
' and shows the message.
L0:
        Prt = Nothing
        MsgBox(My.Resources.res_msg_005)

    End Sub

End Module
