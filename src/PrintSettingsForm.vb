' Prints a one-page quote sheet from values held on CalculatorForm. The sheet has a schematic
' sketch of the frame with optional hinge and handle drilling marks, sections listing the frame,
' glass, bar and service data, a price table with 23% VAT, a footer and a header. The radio
' buttons, check boxes, combo box and spacing box on this form only set state: the hinge and
' handle sides, hingeBrand, handleSpacing and reczne. The PrintPage handler Drukuj reads that
' state when PrintButton starts printing. Load disables CalculatorForm and enables controls
' according to its two service check boxes, and both closing buttons re-enable CalculatorForm. The
' table layout is fixed by rectangle arrays built from tabW, and barCount is read once, when this
' form instance is constructed.
Imports System.Drawing.Printing

Public Class PrintSettingsForm

    ''' <summary>
    ''' Holds the last whole number parsed from SpacingTextBox. Drukuj prints it as the label beside
    ''' whichever handle marks are drawn, and it stays 0 until a valid number is typed.
    ''' </summary>
    Dim handleSpacing As Integer
    Dim y As Integer
    Dim i As Integer
    ''' <summary>
    ''' Starts as the value for combo index 0. It is printed under the hinge drilling caption at x
    ''' 600 whenever any hinge radio is checked.
    ''' </summary>
    Dim hingeBrand As String = "BLUM"
    ''' <summary>
    ''' Top y of the price table. Every table row, and the text just above and below the table, is
    ''' an offset from it. Field initializers run in declaration order, so it must stay declared
    ''' above the rectangle arrays that read it, or they would see 0.
    ''' </summary>
    Dim tabW As Integer = 910
    ''' <summary>
    ''' Counts CheckedChanged events from the four hinge radios since Load. Drukuj draws its default
    ''' dimension set for hinge milling only while this is still 0.
    ''' </summary>
    Dim reczne As Decimal = 0
    ''' <summary>
    ''' Nine cells for the header row. The x starts and widths are 52/78, 130/59, 189/59, 248/59,
    ''' 307/78, 385/115, 500/59, 559/78 and 637/115. Each cell starts where the previous one ends
    ''' (52 + 78 = 130), and the last ends at 752. Drukuj centres each title on its cell middle,
    ''' e.g. 52 + 78/2 = 91.
    ''' </summary>
    Dim tabFrame() As Rectangle = {New Rectangle(52, tabW, 78, 19), New Rectangle(130, tabW, 59, 19), New Rectangle(189, tabW, 59, 19), New Rectangle(248, tabW, 59, 19), New Rectangle(307, tabW, 78, 19), New Rectangle(385, tabW, 115, 19), New Rectangle(500, tabW, 59, 19), New Rectangle(559, tabW, 78, 19), New Rectangle(637, tabW, 115, 19)}
    ''' <summary>
    ''' The same columns one row lower, at tabW + 19. Drukuj draws the RAMKA line in this row.
    ''' </summary>
    Dim tabGlass() As Rectangle = {New Rectangle(52, tabW + 19, 78, 19), New Rectangle(130, tabW + 19, 59, 19), New Rectangle(189, tabW + 19, 59, 19), New Rectangle(248, tabW + 19, 59, 19), New Rectangle(307, tabW + 19, 78, 19), New Rectangle(385, tabW + 19, 115, 19), New Rectangle(500, tabW + 19, 59, 19), New Rectangle(559, tabW + 19, 78, 19), New Rectangle(637, tabW + 19, 115, 19)}
    ''' <summary>
    ''' Row at tabW + 38, used for the SZKŁO line.
    ''' </summary>
    Dim tabBar() As Rectangle = {New Rectangle(52, tabW + 38, 78, 19), New Rectangle(130, tabW + 38, 59, 19), New Rectangle(189, tabW + 38, 59, 19), New Rectangle(248, tabW + 38, 59, 19), New Rectangle(307, tabW + 38, 78, 19), New Rectangle(385, tabW + 38, 115, 19), New Rectangle(500, tabW + 38, 59, 19), New Rectangle(559, tabW + 38, 78, 19), New Rectangle(637, tabW + 38, 115, 19)}
    ''' <summary>
    ''' Row at tabW + 57, used for the SZPROS line.
    ''' </summary>
    Dim tabServe1() As Rectangle = {New Rectangle(52, tabW + 57, 78, 19), New Rectangle(130, tabW + 57, 59, 19), New Rectangle(189, tabW + 57, 59, 19), New Rectangle(248, tabW + 57, 59, 19), New Rectangle(307, tabW + 57, 78, 19), New Rectangle(385, tabW + 57, 115, 19), New Rectangle(500, tabW + 57, 59, 19), New Rectangle(559, tabW + 57, 78, 19), New Rectangle(637, tabW + 57, 115, 19)}
    ''' <summary>
    ''' Row at tabW + 76, used for the USŁUGI line.
    ''' </summary>
    Dim tabServe2() As Rectangle = {New Rectangle(52, tabW + 76, 78, 19), New Rectangle(130, tabW + 76, 59, 19), New Rectangle(189, tabW + 76, 59, 19), New Rectangle(248, tabW + 76, 59, 19), New Rectangle(307, tabW + 76, 78, 19), New Rectangle(385, tabW + 76, 115, 19), New Rectangle(500, tabW + 76, 59, 19), New Rectangle(559, tabW + 76, 78, 19), New Rectangle(637, tabW + 76, 115, 19)}
    ''' <summary>
    ''' Totals row at tabW + 95 with only three cells: the label column, the net value column (385,
    ''' width 115) and the gross value column (637, width 115). These are where RAZEM and its two
    ''' sums are drawn.
    ''' </summary>
    Dim tabCovers() As Rectangle = {New Rectangle(52, tabW + 95, 78, 19), New Rectangle(385, tabW + 95, 115, 19), New Rectangle(637, tabW + 95, 115, 19)}
    ''' <summary>
    ''' Total bars per frame, read from CalculatorForm once, when this instance is built, so later
    ''' edits there are not seen by this instance. Convert.ToDecimal throws FormatException on empty
    ''' or non-numeric text, so construction fails in that case. Drukuj tests this value for above
    ''' zero and multiplies it by FrameQuantity. For example, 2 vertical plus 1 horizontal bar with
    ''' 4 frames prints a quantity of 12.
    ''' </summary>
    Dim barCount As Decimal = Convert.ToDecimal(My.Forms.CalculatorForm.VerticalBarCountTextBox.Text) + Convert.ToDecimal(My.Forms.CalculatorForm.HorizontalBarCountTextBox.Text)


    ''' <summary>
    ''' In VB, field initializers, including the barCount read above, run at the start of this
    ''' constructor, before InitializeComponent creates the controls.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    '
    '                                               RYSOWANIE STOŁÓW
    '
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&

    Private Sub Drukuj(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles DocumentToPrint.PrintPage

        ' Drukuj handles DocumentToPrint.PrintPage and draws the whole sheet in one pass, in this
        ' order: the sketch, the detail sections, the price table, the footer, and last the
        ' header. HasMorePages is never set, so the document is always one page. All positions are
        ' fixed page units. Right-aligned numbers are placed by subtracting their measured width
        ' from a column edge. f is switched to 12 or 14 points for headings and back to 9 points
        ' for body text.
        Dim f As New Font("Tahoma", 9)
        ' These three strings are drawn as the page header near the end of this handler: the first
        ' at 14 points at y 40, and the other two at 12 points at y 65 and 85.
        Dim podpis As String = "Selberio Spółka z o.o."
        Dim numer As String = "ul. Przykładowa 1, 00-000 Miasto"
        Dim telefony As String = "tel. +48 00 000 00-00, fax. +48 00 000 00-01"

        '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
        '
        '                                   RYSOWANIE RYSUNKU POGLĄDOWEGO
        '
        '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&

        'Rysowanie obrysu:

        e.Graphics.DrawRectangle(Pens.Black, New Rectangle(304, 239, 220, 220))

        ' The CalculationMode values gate the frame section: 1, 2 and 4 print frame details. Glass
        ' details print for 1, 3 and 4. The inner rectangle is the outline inset by 19 on each
        ' side: 304 + 19 = 323 and 220 - 38 = 182.
        If My.Forms.CalculatorForm.CalculationMode = 1 Or My.Forms.CalculatorForm.CalculationMode = 2 Or My.Forms.CalculatorForm.CalculationMode = 4 Then

            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(323, 258, 182, 182))

        End If

        ' For CalculationMode 3 the sketch is dimensioned with the glass size (GlassHeightMm and GlassWidthMm) instead
        ' of the frame size (FrameHeightMm and FrameWidthMm).
        If My.Forms.CalculatorForm.CalculationMode = 3 Then

            '--------------------------
            'GÓRA
            '--------------------------

            e.Graphics.DrawLine(Pens.Black, 304, 188, 304, 225)
            ' The extension lines at x 304 and 524 match the left and right edges of the 220-wide
            ' outline (304 + 220 = 524).
            e.Graphics.DrawLine(Pens.Black, 524, 188, 524, 225)

            ' The dimension line stops 2 units short at each end (306 to 522), so it stays between
            ' the extension lines.
            e.Graphics.DrawLine(Pens.Black, 306, 198, 522, 198)
            ' Centres the label on the outline middle: 304 + 220/2 = 414, minus half the measured
            ' string width.
            e.Graphics.DrawString(My.Forms.CalculatorForm.GlassWidthMm, f, Brushes.Black, 414 - e.Graphics.MeasureString(My.Forms.CalculatorForm.GlassWidthMm, f).Width / 2, 180)
            '--------------------------
            'BOK
            '--------------------------

            e.Graphics.DrawLine(Pens.Black, 253, 239, 290, 239)
            ' The horizontal extension lines at y 239 and 459 mark the outline's top and bottom
            ' (239 + 220 = 459).
            e.Graphics.DrawLine(Pens.Black, 253, 459, 290, 459)
            e.Graphics.DrawLine(Pens.Black, 263, 241, 263, 457)
            ' The transform is reset before and after the label, so the rotation affects only this
            ' string and not later drawing.
            e.Graphics.ResetTransform()
            ' The origin is moved to the bottom end of the text and then turned 270 degrees, so
            ' the string reads upward with its middle at y 347. For a label 30 units wide, the
            ' origin is at 362 and the text ends at 332.
            e.Graphics.TranslateTransform(246, 347 + (e.Graphics.MeasureString(My.Forms.CalculatorForm.GlassHeightMm, f).Width / 2))
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString(My.Forms.CalculatorForm.GlassHeightMm, f, Brushes.Black, 0, 0)
            e.Graphics.ResetTransform()

        End If

        ' Default dimensions when hinge milling is off. Mode 3 is excluded because the block above
        ' has already dimensioned the glass.
        If Not My.Forms.CalculatorForm.HingeMillingCheckBox.Checked And My.Forms.CalculatorForm.CalculationMode <> 3 Then

            '--------------------------
            'GÓRA
            '--------------------------

            e.Graphics.DrawLine(Pens.Black, 304, 188, 304, 225)
            e.Graphics.DrawLine(Pens.Black, 524, 188, 524, 225)

            e.Graphics.DrawLine(Pens.Black, 306, 198, 522, 198)
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameWidthMm, f, Brushes.Black, 414 - e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameWidthMm, f).Width / 2, 180)
            '--------------------------
            'BOK
            '--------------------------

            e.Graphics.DrawLine(Pens.Black, 253, 239, 290, 239)
            e.Graphics.DrawLine(Pens.Black, 253, 459, 290, 459)
            e.Graphics.DrawLine(Pens.Black, 263, 241, 263, 457)
            e.Graphics.ResetTransform()
            e.Graphics.TranslateTransform(246, 347 + (e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameHeightMm, f).Width / 2))
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameHeightMm, f, Brushes.Black, 0, 0)
            e.Graphics.ResetTransform()


        End If

        ' With hinge milling on, the default dimensions are drawn only while reczne is 0, that is,
        ' before any hinge radio has raised CheckedChanged since Load. After that, the checked
        ' hinge branch below draws its own dimension set on the side away from its hinge strip.
        If My.Forms.CalculatorForm.HingeMillingCheckBox.Checked And My.Forms.CalculatorForm.CalculationMode <> 3 And reczne = 0 Then

            '--------------------------
            'GÓRA
            '--------------------------

            e.Graphics.DrawLine(Pens.Black, 304, 188, 304, 225)
            e.Graphics.DrawLine(Pens.Black, 524, 188, 524, 225)

            e.Graphics.DrawLine(Pens.Black, 306, 198, 522, 198)
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameWidthMm, f, Brushes.Black, 414 - e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameWidthMm, f).Width / 2, 180)
            '--------------------------
            'BOK
            '--------------------------

            e.Graphics.DrawLine(Pens.Black, 253, 239, 290, 239)
            e.Graphics.DrawLine(Pens.Black, 253, 459, 290, 459)
            e.Graphics.DrawLine(Pens.Black, 263, 241, 263, 457)
            e.Graphics.ResetTransform()
            e.Graphics.TranslateTransform(246, 347 + (e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameHeightMm, f).Width / 2))
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameHeightMm, f, Brushes.Black, 0, 0)
            e.Graphics.ResetTransform()


        End If

        ' Left hinge position. It draws two 12-unit holes, each with a small rectangle, at y 278
        ' and 407, a 30 x 300 strip left of the outline, and the caption with hingeBrand centred
        ' under it.
        If RadioHingeZl.Checked = True Then


            ' The hole's left edge at 307 sits 3 units inside the outline edge at 304. The
            ' rectangle starting at 298 crosses that edge.
            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(307, 278, 12, 12))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(298, 282, 17, 5))

            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(307, 407, 12, 12))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(298, 411, 17, 5))

            ' The strip covers x 267 to 297, where the left height dimension normally goes, so
            ' this branch puts the height dimension on the right.
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(267, 199, 30, 300))
            e.Graphics.DrawString("nawierty pod zawias", f, Brushes.Black, 600, 339)
            ' Centres the brand under the caption. The caption starts at 600, so its middle is 600
            ' plus half the caption width, and half the brand width is subtracted from that.
            e.Graphics.DrawString(hingeBrand, f, Brushes.Black, 600 + (e.Graphics.MeasureString("nawierty pod zawias", f).Width / 2) - (e.Graphics.MeasureString(hingeBrand, f).Width / 2), 355)

            '-------------------------
            'GORA
            '-------------------------

            e.Graphics.DrawLine(Pens.Black, 304, 188, 304, 225)
            e.Graphics.DrawLine(Pens.Black, 524, 188, 524, 225)

            e.Graphics.DrawLine(Pens.Black, 306, 198, 522, 198)
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameWidthMm, f, Brushes.Black, 414 - e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameWidthMm, f).Width / 2, 180)

            '---------------------
            'BOK
            '---------------------

            e.Graphics.DrawLine(Pens.Black, 538, 239, 575, 239)
            ' Height dimension on the right: extension lines from 538 to 575 and the dimension
            ' line at x 565.
            e.Graphics.DrawLine(Pens.Black, 538, 459, 575, 459)
            e.Graphics.DrawLine(Pens.Black, 565, 241, 565, 457)
            e.Graphics.ResetTransform()
            ' A 90-degree turn makes the text read downward. The origin is therefore placed at the
            ' top end of the text, 347 minus half its width, to keep the label centred.
            e.Graphics.TranslateTransform(582, 347 - (e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameHeightMm, f).Width / 2))
            e.Graphics.RotateTransform(90)
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameHeightMm, f, Brushes.Black, 0, 0)
            e.Graphics.ResetTransform()

        End If

        ' Right hinge position, mirroring the left one. Its strip from 531 to 561 lies right of
        ' the outline, so the height dimension stays on the left.
        If Radio_zp.Checked = True Then

            ' The hole at 508 ends at 520, 4 units inside the right edge at 524, and its rectangle
            ' reaches 530.
            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(508, 278, 12, 12))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(513, 282, 17, 5))

            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(508, 407, 12, 12))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(513, 411, 17, 5))

            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(531, 199, 30, 300))
            e.Graphics.DrawString("nawierty pod zawias", f, Brushes.Black, 600, 339)
            e.Graphics.DrawString(hingeBrand, f, Brushes.Black, 600 + (e.Graphics.MeasureString("nawierty pod zawias", f).Width / 2) - (e.Graphics.MeasureString(hingeBrand, f).Width / 2), 355)

            '-------------------------
            'GORA
            '-------------------------

            e.Graphics.DrawLine(Pens.Black, 304, 188, 304, 225)
            e.Graphics.DrawLine(Pens.Black, 524, 188, 524, 225)

            e.Graphics.DrawLine(Pens.Black, 306, 198, 522, 198)
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameWidthMm, f, Brushes.Black, 414 - e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameWidthMm, f).Width / 2, 180)

            '---------------------
            'BOK
            '---------------------

            e.Graphics.DrawLine(Pens.Black, 253, 239, 290, 239)
            e.Graphics.DrawLine(Pens.Black, 253, 459, 290, 459)
            e.Graphics.DrawLine(Pens.Black, 263, 241, 263, 457)
            e.Graphics.ResetTransform()
            e.Graphics.TranslateTransform(246, 347 + (e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameHeightMm, f).Width / 2))
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameHeightMm, f, Brushes.Black, 0, 0)
            e.Graphics.ResetTransform()

        End If

        ' Top hinge position. The holes are at x 356 and 458 just below the top edge, and the
        ' strip runs from y 202 to 232 above it. The strip takes the usual place of the width
        ' dimension, so this branch moves the width below the outline.
        If RadioHingeZg.Checked = True Then

            ' The hole at y 242 sits 3 units below the top edge at 239, and its rectangle rises to
            ' 233, across that edge.
            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(356, 242, 12, 12))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(360, 233, 5, 17))

            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(458, 242, 12, 12))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(462, 233, 5, 17))

            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(264, 202, 294, 30))
            e.Graphics.DrawString("nawierty pod zawias", f, Brushes.Black, 600, 339)
            e.Graphics.DrawString(hingeBrand, f, Brushes.Black, 600 + (e.Graphics.MeasureString("nawierty pod zawias", f).Width / 2) - (e.Graphics.MeasureString(hingeBrand, f).Width / 2), 355)

            ' The extension lines below the outline start 14 units under its bottom edge at 459.
            e.Graphics.DrawLine(Pens.Black, 304, 473, 304, 510)
            e.Graphics.DrawLine(Pens.Black, 524, 473, 524, 510)

            e.Graphics.DrawLine(Pens.Black, 306, 500, 522, 500)
            ' The label sits just under the dimension line at y 500, centred on 413.
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameWidthMm, f, Brushes.Black, 413 - (e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameWidthMm, f).Width / 2), 502)


            '---------------------
            'BOK
            '---------------------

            e.Graphics.DrawLine(Pens.Black, 253, 239, 290, 239)
            e.Graphics.DrawLine(Pens.Black, 253, 459, 290, 459)
            e.Graphics.DrawLine(Pens.Black, 263, 241, 263, 457)
            e.Graphics.ResetTransform()
            e.Graphics.TranslateTransform(246, 347 + (e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameHeightMm, f).Width / 2))
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameHeightMm, f, Brushes.Black, 0, 0)
            e.Graphics.ResetTransform()

        End If

        ' Bottom hinge position. Its strip from y 466 to 496 lies under the outline, so the width
        ' dimension keeps its usual place above.
        If Radio_zd.Checked = True Then

            ' The holes at y 444 end at 456, 3 units inside the bottom edge at 459.
            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(356, 444, 12, 12))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(360, 448, 5, 17))

            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(458, 444, 12, 12))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(462, 448, 5, 17))

            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(264, 466, 294, 30))
            e.Graphics.DrawString("nawierty pod zawias", f, Brushes.Black, 600, 339)
            e.Graphics.DrawString(hingeBrand, f, Brushes.Black, 600 + (e.Graphics.MeasureString("nawierty pod zawias", f).Width / 2) - (e.Graphics.MeasureString(hingeBrand, f).Width / 2), 355)

            '-------------------------
            'GORA
            '-------------------------

            e.Graphics.DrawLine(Pens.Black, 304, 188, 304, 225)
            e.Graphics.DrawLine(Pens.Black, 524, 188, 524, 225)

            e.Graphics.DrawLine(Pens.Black, 306, 198, 522, 198)
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameWidthMm, f, Brushes.Black, 414 - e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameWidthMm, f).Width / 2, 180)


            '---------------------
            'BOK
            '---------------------

            e.Graphics.DrawLine(Pens.Black, 253, 239, 290, 239)
            e.Graphics.DrawLine(Pens.Black, 253, 459, 290, 459)
            e.Graphics.DrawLine(Pens.Black, 263, 241, 263, 457)
            e.Graphics.ResetTransform()
            e.Graphics.TranslateTransform(246, 347 + (e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameHeightMm, f).Width / 2))
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameHeightMm, f, Brushes.Black, 0, 0)
            e.Graphics.ResetTransform()

        End If

        If Radio_ul.Checked = True Then

            ' The handle holes are two 8-unit circles 55 units apart with a slot between them. The
            ' label shows the entered spacing handleSpacing, not the drawn distance.
            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(309, 315, 8, 8))
            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(309, 370, 8, 8))
            ' The slot is 63 units high, so it covers both circles, from 315 to 378, the bottom of
            ' the lower circle (370 + 8).
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(309, 315, 8, 63))
            ' The extension lines at y 319 and 374 pass through the circle centres (315 + 4 and
            ' 370 + 4), so the dimension spans the 55-unit hole distance.
            e.Graphics.DrawLine(Pens.Black, 275, 319, 295, 319)
            e.Graphics.DrawLine(Pens.Black, 275, 374, 295, 374)
            e.Graphics.DrawLine(Pens.Black, 285, 321, 285, 372)
            e.Graphics.ResetTransform()
            ' Uses the same upward-label technique as the height dimension, but at x 268, closer
            ' to the outline.
            e.Graphics.TranslateTransform(268, 347 + (e.Graphics.MeasureString(handleSpacing, f).Width / 2))
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString(handleSpacing, f, Brushes.Black, 0, 0)
            e.Graphics.ResetTransform()


        End If

        ' Right-side handle. It draws the same holes and slot mirrored to x 510, with the label
        ' turned 90 degrees to read downward.
        If Radio_up.Checked = True Then

            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(510, 315, 8, 8))
            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(510, 370, 8, 8))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(510, 315, 8, 63))
            e.Graphics.DrawLine(Pens.Black, 533, 319, 553, 319)
            e.Graphics.DrawLine(Pens.Black, 533, 374, 553, 374)
            e.Graphics.DrawLine(Pens.Black, 543, 321, 543, 372)

            e.Graphics.ResetTransform()
            ' The rotation is 90 degrees, so the origin is at the top end of the text, as for the
            ' right-side height label.
            e.Graphics.TranslateTransform(560, 347 - (e.Graphics.MeasureString(handleSpacing, f).Width / 2))
            e.Graphics.RotateTransform(90)
            e.Graphics.DrawString(handleSpacing, f, Brushes.Black, 0, 0)
            e.Graphics.ResetTransform()

        End If

        ' Top handle. The holes at x 382 and 437 lie side by side, so the dimension and label are
        ' horizontal above them, centred on 413, and need no transform.
        If Radio_ug.Checked = True Then

            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(382, 244, 8, 8))
            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(437, 244, 8, 8))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(382, 244, 63, 8))
            e.Graphics.DrawLine(Pens.Black, 386, 210, 386, 230)
            e.Graphics.DrawLine(Pens.Black, 441, 210, 441, 230)
            e.Graphics.DrawLine(Pens.Black, 388, 220, 439, 220)
            ' The label at y 203 sits above the dimension line at y 220.
            e.Graphics.DrawString(handleSpacing, f, Brushes.Black, 413 - (e.Graphics.MeasureString(handleSpacing, f).Width / 2), 203)

        End If

        ' Bottom handle, mirroring the top one. The holes are at y 446, and the dimension is drawn
        ' below them, from 468 to 488.
        If RadioHandleUd.Checked = True Then

            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(382, 446, 8, 8))
            e.Graphics.DrawEllipse(Pens.Black, New Rectangle(437, 446, 8, 8))
            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(382, 446, 63, 8))
            e.Graphics.DrawLine(Pens.Black, 386, 468, 386, 488)
            e.Graphics.DrawLine(Pens.Black, 441, 468, 441, 488)
            e.Graphics.DrawLine(Pens.Black, 388, 478, 439, 478)
            ' The label at y 480 sits just below the dimension line at y 478.
            e.Graphics.DrawString(handleSpacing, f, Brushes.Black, 413 - (e.Graphics.MeasureString(handleSpacing, f).Width / 2), 480)

        End If

        '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
        '
        '                                   ZAPISYWANIE DANYCH ZESTAWIENIA
        '
        '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&

        f = New Font("Tahoma", 12)
        ' The section headings at x 111 use the 12-point font. The body rows after each heading
        ' use 9 points, with labels at x 220, values at x 310, and 14 units between lines.
        e.Graphics.DrawString("RYSUNEK POGLĄDOWY", f, Brushes.Black, 111, 140)
        e.Graphics.DrawString("RAMKA", f, Brushes.Black, 111, 545)
        f = New Font("Tahoma", 9)

        '//// ramka

        e.Graphics.DrawString("Profil:", f, Brushes.Black, 220, 548)
        e.Graphics.DrawString("Wymiary: ", f, Brushes.Black, 220, 562)
        e.Graphics.DrawString("Ilość: ", f, Brushes.Black, 220, 576)

        If My.Forms.CalculatorForm.CalculationMode = 1 Or My.Forms.CalculatorForm.CalculationMode = 2 Or My.Forms.CalculatorForm.CalculationMode = 4 Then

            e.Graphics.DrawString(My.Forms.CalculatorForm.ProfileName, f, Brushes.Black, 310, 548)
            ' The dimensions print height first, then width.
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameHeightMm & " x " & My.Forms.CalculatorForm.FrameWidthMm, f, Brushes.Black, 310, 562)
            e.Graphics.DrawString(My.Forms.CalculatorForm.FrameQuantity & " szt.", f, Brushes.Black, 310, 576)

        Else

            e.Graphics.DrawLine(Pens.Black, 310, 557, 350, 557)
            e.Graphics.DrawLine(Pens.Black, 310, 571, 350, 571)
            e.Graphics.DrawLine(Pens.Black, 310, 585, 350, 585)

        End If

        '\\\\\\ RAMKA

        '////// szklo

        f = New Font("Tahoma", 12)
        e.Graphics.DrawString("SZKŁO", f, Brushes.Black, 111, 590)
        f = New Font("Tahoma", 9)

        e.Graphics.DrawString("Rodzaj:", f, Brushes.Black, 220, 593)
        e.Graphics.DrawString("Wymiary: ", f, Brushes.Black, 220, 607)
        e.Graphics.DrawString("Ilość: ", f, Brushes.Black, 220, 621)


        ' As a result, mode 2 leaves the glass values blank and mode 3 leaves the frame values
        ' blank.
        If My.Forms.CalculatorForm.CalculationMode = 1 Or My.Forms.CalculatorForm.CalculationMode = 3 Or My.Forms.CalculatorForm.CalculationMode = 4 Then

            e.Graphics.DrawString(My.Forms.CalculatorForm.GlassName, f, Brushes.Black, 310, 593)
            e.Graphics.DrawString(My.Forms.CalculatorForm.GlassHeightMm & " x " & My.Forms.CalculatorForm.GlassWidthMm, f, Brushes.Black, 310, 607)
            e.Graphics.DrawString(My.Forms.CalculatorForm.GlassQuantity & " szt.", f, Brushes.Black, 310, 621)

        Else

            e.Graphics.DrawLine(Pens.Black, 310, 602, 350, 602)
            e.Graphics.DrawLine(Pens.Black, 310, 616, 350, 616)
            e.Graphics.DrawLine(Pens.Black, 310, 630, 350, 630)

        End If

        '\\\\\\ szklo


        f = New Font("Tahoma", 12)
        e.Graphics.DrawString("SZPROS", f, Brushes.Black, 111, 635)
        f = New Font("Tahoma", 9)

        e.Graphics.DrawString("Rodzaj:", f, Brushes.Black, 220, 638)
        e.Graphics.DrawString("Ilość: ", f, Brushes.Black, 220, 652)

        ' Uses the total captured at construction. A total of 0 or less gives two blank lines
        ' instead of the bar details.
        If barCount > 0 Then

            e.Graphics.DrawString(My.Forms.CalculatorForm.BarComboBox.Text, f, Brushes.Black, 310, 638)
            ' The counts are the raw text of CalculatorForm's two boxes, not barCount.
            e.Graphics.DrawString("Pionowy: " & My.Forms.CalculatorForm.VerticalBarCountTextBox.Text & " szt., Poziomy: " & My.Forms.CalculatorForm.HorizontalBarCountTextBox.Text & " szt. (w jednej ramce)", f, Brushes.Black, 310, 652)

        Else

            e.Graphics.DrawLine(Pens.Black, 310, 647, 350, 647)
            e.Graphics.DrawLine(Pens.Black, 310, 661, 350, 661)

        End If

        f = New Font("Tahoma", 12)
        e.Graphics.DrawString("USŁUGI", f, Brushes.Black, 111, 666)
        f = New Font("Tahoma", 9)

        ' Each service row follows one pattern, 14 units apart, from y 669 to 809. The label is
        ' drawn at x 220. When the matching CalculatorForm check box is ticked, the entered text
        ' and its unit are drawn at x 500. Otherwise a line from 219 to 460 is drawn 9 units
        ' lower, through the label.
        e.Graphics.DrawString("Wiercenie otworu do Ø20 mm w szkle:", f, Brushes.Black, 220, 669)

        If My.Forms.CalculatorForm.SmallGlassHoleCheckBox.Checked Then

            e.Graphics.DrawString(My.Forms.CalculatorForm.txtusluga1.Text & " szt. (w jednym szkle)", f, Brushes.Black, 500, 669)

        Else

            ' 678 = 669 + 9, the same offset that every service row uses for its line.
            e.Graphics.DrawLine(Pens.Black, 219, 678, 460, 678)

        End If

        e.Graphics.DrawString("Wiercenie otworu od Ø20 mm w szkle:", f, Brushes.Black, 220, 683)

        If My.Forms.CalculatorForm.chkusluga2.Checked Then

            e.Graphics.DrawString(My.Forms.CalculatorForm.txtusluga2.Text & " szt. (w jednym szkle)", f, Brushes.Black, 500, 683)

        Else

            e.Graphics.DrawLine(Pens.Black, 219, 692, 460, 692)

        End If

        e.Graphics.DrawString("Wiercenie otworu w profilu:", f, Brushes.Black, 220, 697)

        If My.Forms.CalculatorForm.ProfileHoleCheckBox.Checked Then

            e.Graphics.DrawString(My.Forms.CalculatorForm.ProfileHoleCountTextBox.Text & " szt. (w jednej ramce)", f, Brushes.Black, 500, 697)

        Else

            e.Graphics.DrawLine(Pens.Black, 219, 706, 460, 706)

        End If


        e.Graphics.DrawString("Frezowanie ramki pod zawiasy:", f, Brushes.Black, 220, 711)

        If My.Forms.CalculatorForm.HingeMillingCheckBox.Checked Then

            e.Graphics.DrawString(My.Forms.CalculatorForm.txtusluga4.Text & " szt. (w jednej ramce)", f, Brushes.Black, 500, 711)

        Else

            e.Graphics.DrawLine(Pens.Black, 219, 720, 460, 720)

        End If

        e.Graphics.DrawString("Montaż nitonakrętek:", f, Brushes.Black, 220, 725)

        If My.Forms.CalculatorForm.chkusluga5.Checked Then

            e.Graphics.DrawString(My.Forms.CalculatorForm.txtusluga5.Text & " szt. (w jednej ramce)", f, Brushes.Black, 500, 725)

        Else

            e.Graphics.DrawLine(Pens.Black, 219, 734, 460, 734)

        End If

        e.Graphics.DrawString("Szlifowanie krawędzi szkła:", f, Brushes.Black, 220, 739)

        If My.Forms.CalculatorForm.EdgeGrindingCheckBox.Checked Then

            ' The unit suffix differs by row (szt., mb., mkw., mm) and is appended to the text as
            ' typed, without parsing it.
            e.Graphics.DrawString(My.Forms.CalculatorForm.EdgeGrindingLengthTextBox.Text & " mb.", f, Brushes.Black, 500, 739)

        Else

            e.Graphics.DrawLine(Pens.Black, 219, 748, 460, 748)

        End If

        e.Graphics.DrawString("Podklejanie folią zabezpieczającą mleczną:", f, Brushes.Black, 220, 753)

        If My.Forms.CalculatorForm.ProtectiveFilmCheckBox.Checked Then

            e.Graphics.DrawString(My.Forms.CalculatorForm.ProtectiveFilmAreaTextBox.Text & " mkw.", f, Brushes.Black, 500, 753)

        Else

            e.Graphics.DrawLine(Pens.Black, 219, 762, 460, 762)

        End If

        e.Graphics.DrawString("Hartowanie szkła:", f, Brushes.Black, 220, 767)

        If My.Forms.CalculatorForm.TemperingCheckBox.Checked Then

            e.Graphics.DrawString(My.Forms.CalculatorForm.TemperingAreaTextBox.Text & " mkw.", f, Brushes.Black, 500, 767)

        Else

            e.Graphics.DrawLine(Pens.Black, 219, 776, 460, 776)

        End If

        e.Graphics.DrawString("Fazowanie:", f, Brushes.Black, 220, 781)

        If My.Forms.CalculatorForm.ChamferCheckBox.Checked Then

            e.Graphics.DrawString(My.Forms.CalculatorForm.ChamferWidthTextBox.Text & " mm", f, Brushes.Black, 500, 781)

        Else

            e.Graphics.DrawLine(Pens.Black, 219, 790, 460, 790)

        End If

        e.Graphics.DrawString("Malowanie szkła:", f, Brushes.Black, 220, 795)

        If My.Forms.CalculatorForm.chkusluga10.Checked Then

            e.Graphics.DrawString(My.Forms.CalculatorForm.txtusluga10.Text & " mkw.", f, Brushes.Black, 500, 795)

        Else

            e.Graphics.DrawLine(Pens.Black, 219, 804, 460, 804)

        End If

        e.Graphics.DrawString("Grafika na szkle:", f, Brushes.Black, 220, 809)

        If My.Forms.CalculatorForm.GraphicsCheckBox.Checked Then

            e.Graphics.DrawString(My.Forms.CalculatorForm.GraphicsAreaTextBox.Text & " mkw.", f, Brushes.Black, 500, 809)

        Else

            e.Graphics.DrawLine(Pens.Black, 219, 818, 460, 818)

        End If

        f = New Font("Tahoma", 12)
        e.Graphics.DrawString("UWAGI", f, Brushes.Black, 111, 832)
        f = New Font("Tahoma", 9)
        ' The notes are drawn by one DrawString call at a point, with no layout rectangle, so they
        ' are not wrapped except at line breaks in the text.
        e.Graphics.DrawString(NotesTextBox.Text, f, Brushes.Black, 220, 835)

        '////// ELEMENTY WYCENY (TABELA)


        f = New Font("Tahoma", 9)

        ' Header titles are centred on their cell middles, e.g. 130 + 59/2 = 159.5, written here
        ' as 160.
        e.Graphics.DrawRectangles(Pens.Black, tabFrame)
        e.Graphics.DrawString("element", f, Brushes.Black, 91 - (e.Graphics.MeasureString("element", f).Width / 2), tabW + 2)
        e.Graphics.DrawString("ilość", f, Brushes.Black, 160 - (e.Graphics.MeasureString("ilość", f).Width / 2), tabW + 2)
        e.Graphics.DrawString("j.m.", f, Brushes.Black, 219 - (e.Graphics.MeasureString("j.m.", f).Width / 2), tabW + 2)
        e.Graphics.DrawString("rabat", f, Brushes.Black, 278 - (e.Graphics.MeasureString("rabat", f).Width / 2), tabW + 2)
        e.Graphics.DrawString("cena netto", f, Brushes.Black, 346 - (e.Graphics.MeasureString("cena netto", f).Width / 2), tabW + 2)
        e.Graphics.DrawString("wartość netto", f, Brushes.Black, 443 - (e.Graphics.MeasureString("wartość netto", f).Width / 2), tabW + 2)
        e.Graphics.DrawString("VAT", f, Brushes.Black, 530 - (e.Graphics.MeasureString("VAT", f).Width / 2), tabW + 2)
        e.Graphics.DrawString("cena brutto", f, Brushes.Black, 598 - (e.Graphics.MeasureString("cena brutto", f).Width / 2), tabW + 2)
        e.Graphics.DrawString("wartość brutto", f, Brushes.Black, 695 - (e.Graphics.MeasureString("wartość brutto", f).Width / 2), tabW + 2)

        e.Graphics.DrawRectangles(Pens.Black, tabGlass)
        e.Graphics.DrawString("RAMKA", f, Brushes.Black, 63, tabW + 21)
        ' Numbers are right-aligned a few units inside their cell's right edge. The quantity cell
        ' ends at 189 and the text ends at 179. The other edges are 307 to 300, 385 to 375, 500 to
        ' 490, 637 to 627 and 752 to 742.
        e.Graphics.DrawString(My.Forms.CalculatorForm.FrameQuantity, f, Brushes.Black, 179 - e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameQuantity, f).Width, tabW + 21)
        e.Graphics.DrawString("szt.", f, Brushes.Black, 219 - (e.Graphics.MeasureString("j.m.", f).Width / 2), tabW + 21)
        e.Graphics.DrawString(My.Forms.CalculatorForm.FrameDiscountPercent & "%", f, Brushes.Black, 300 - e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameDiscountPercent & "%", f).Width, tabW + 21)
        e.Graphics.DrawString(My.Forms.CalculatorForm.FrameUnitPrice, f, Brushes.Black, 375 - e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameUnitPrice, f).Width, tabW + 21)
        ' The net value is FrameUnitPrice times FrameQuantity, e.g. 120 × 3 = 360.
        e.Graphics.DrawString(My.Forms.CalculatorForm.FrameUnitPrice * My.Forms.CalculatorForm.FrameQuantity, f, Brushes.Black, 490 - e.Graphics.MeasureString(My.Forms.CalculatorForm.FrameUnitPrice * My.Forms.CalculatorForm.FrameQuantity, f).Width, tabW + 21)
        e.Graphics.DrawString("23%", f, Brushes.Black, 530 - (e.Graphics.MeasureString("23%", f).Width / 2), tabW + 21)
        ' The gross unit price adds 23% and rounds to 2 places, e.g. 120 × 1.23 = 147.6.
        e.Graphics.DrawString(Math.Round((My.Forms.CalculatorForm.FrameUnitPrice) * 1.23, 2), f, Brushes.Black, 627 - e.Graphics.MeasureString(Math.Round((My.Forms.CalculatorForm.FrameUnitPrice) * 1.23, 2), f).Width, tabW + 21)
        ' The whole product is rounded once, e.g. 120 × 1.23 × 3 = 442.8, rather than adding three
        ' rounded unit prices.
        e.Graphics.DrawString(Math.Round((My.Forms.CalculatorForm.FrameUnitPrice) * 1.23 * (My.Forms.CalculatorForm.FrameQuantity), 2), f, Brushes.Black, 742 - e.Graphics.MeasureString(Math.Round(My.Forms.CalculatorForm.FrameUnitPrice * 1.23 * My.Forms.CalculatorForm.FrameQuantity, 2), f).Width, tabW + 21)

        e.Graphics.DrawRectangles(Pens.Black, tabBar)
        e.Graphics.DrawString("SZKŁO", f, Brushes.Black, 63, tabW + 40)
        e.Graphics.DrawString(My.Forms.CalculatorForm.GlassQuantity, f, Brushes.Black, 179 - e.Graphics.MeasureString(My.Forms.CalculatorForm.GlassQuantity, f).Width, tabW + 40)
        e.Graphics.DrawString("szt.", f, Brushes.Black, 219 - (e.Graphics.MeasureString("j.m.", f).Width / 2), tabW + 40)
        e.Graphics.DrawString(My.Forms.CalculatorForm.GlassDiscountPercent & "%", f, Brushes.Black, 300 - e.Graphics.MeasureString(My.Forms.CalculatorForm.GlassDiscountPercent & "%", f).Width, tabW + 40)
        e.Graphics.DrawString(My.Forms.CalculatorForm.GlassUnitPrice, f, Brushes.Black, 375 - e.Graphics.MeasureString(My.Forms.CalculatorForm.GlassUnitPrice, f).Width, tabW + 40)
        ' Same arithmetic as the frame row, using the glass price and quantity.
        e.Graphics.DrawString(My.Forms.CalculatorForm.GlassUnitPrice * My.Forms.CalculatorForm.GlassQuantity, f, Brushes.Black, 490 - e.Graphics.MeasureString(My.Forms.CalculatorForm.GlassUnitPrice * My.Forms.CalculatorForm.GlassQuantity, f).Width, tabW + 40)
        e.Graphics.DrawString("23%", f, Brushes.Black, 530 - (e.Graphics.MeasureString("23%", f).Width / 2), tabW + 40)
        e.Graphics.DrawString(Math.Round((My.Forms.CalculatorForm.GlassUnitPrice) * 1.23, 2), f, Brushes.Black, 627 - e.Graphics.MeasureString(Math.Round(My.Forms.CalculatorForm.GlassUnitPrice * 1.23, 2), f).Width, tabW + 40)
        e.Graphics.DrawString(Math.Round((My.Forms.CalculatorForm.GlassUnitPrice) * 1.23 * (My.Forms.CalculatorForm.GlassQuantity), 2), f, Brushes.Black, 742 - e.Graphics.MeasureString(Math.Round(My.Forms.CalculatorForm.GlassUnitPrice * 1.23 * My.Forms.CalculatorForm.GlassQuantity, 2), f).Width, tabW + 40)

        e.Graphics.DrawRectangles(Pens.Black, tabServe1)
        e.Graphics.DrawString("SZPROS", f, Brushes.Black, 63, tabW + 59)
        ' The bar quantity is the per-frame count times FrameQuantity. The price columns of this
        ' row show only '- - -'.
        e.Graphics.DrawString(barCount * My.Forms.CalculatorForm.FrameQuantity, f, Brushes.Black, 179 - e.Graphics.MeasureString(barCount * My.Forms.CalculatorForm.FrameQuantity, f).Width, tabW + 59)
        e.Graphics.DrawString("szt.", f, Brushes.Black, 219 - (e.Graphics.MeasureString("j.m.", f).Width / 2), tabW + 59)
        e.Graphics.DrawString("- - -", f, Brushes.Black, 278 - (e.Graphics.MeasureString("- - -", f).Width / 2), tabW + 59)
        e.Graphics.DrawString("- - -", f, Brushes.Black, 346 - e.Graphics.MeasureString(My.Forms.CalculatorForm.BarUnitPrice, f).Width, tabW + 59)
        e.Graphics.DrawString("- - -", f, Brushes.Black, 470 - e.Graphics.MeasureString(My.Forms.CalculatorForm.BarUnitPrice * barCount, f).Width, tabW + 59)
        e.Graphics.DrawString("- - -", f, Brushes.Black, 530 - (e.Graphics.MeasureString("23%", f).Width / 2), tabW + 59)
        e.Graphics.DrawString("- - -", f, Brushes.Black, 598 - (e.Graphics.MeasureString(Math.Round(My.Forms.CalculatorForm.BarUnitPrice * 1.23, 2), f).Width), tabW + 59)
        e.Graphics.DrawString("- - -", f, Brushes.Black, 722 - (e.Graphics.MeasureString(Math.Round(My.Forms.CalculatorForm.BarUnitPrice * 1.23 * barCount * My.Forms.CalculatorForm.FrameQuantity, 2), f).Width), tabW + 59)

        e.Graphics.DrawRectangles(Pens.Black, tabServe2)
        e.Graphics.DrawString("USŁUGI", f, Brushes.Black, 63, tabW + 78)
        e.Graphics.DrawString("- - -", f, Brushes.Black, 160 - (e.Graphics.MeasureString("- - -", f).Width / 2), tabW + 78)
        e.Graphics.DrawString("- - -", f, Brushes.Black, 219 - (e.Graphics.MeasureString("- - -", f).Width / 2), tabW + 78)
        e.Graphics.DrawString("- - -", f, Brushes.Black, 278 - (e.Graphics.MeasureString("- - -", f).Width / 2), tabW + 78)
        e.Graphics.DrawString("- - -", f, Brushes.Black, 346 - (e.Graphics.MeasureString("- - -", f).Width / 2), tabW + 78)
        ' Services have only totals: ExtrasTotal as the net value, and ExtrasTotal × 1.23 rounded
        ' to 2 places as the gross value.
        e.Graphics.DrawString(My.Forms.CalculatorForm.ExtrasTotal, f, Brushes.Black, 490 - e.Graphics.MeasureString(My.Forms.CalculatorForm.ExtrasTotal, f).Width, tabW + 78)
        e.Graphics.DrawString("23%", f, Brushes.Black, 530 - (e.Graphics.MeasureString("23%", f).Width / 2), tabW + 78)
        e.Graphics.DrawString("- - -", f, Brushes.Black, 598 - (e.Graphics.MeasureString("- - -", f).Width / 2), tabW + 78)
        e.Graphics.DrawString(Math.Round(My.Forms.CalculatorForm.ExtrasTotal * 1.23, 2), f, Brushes.Black, 742 - e.Graphics.MeasureString(Math.Round(My.Forms.CalculatorForm.ExtrasTotal * 1.23, 2), f).Width, tabW + 78)

        e.Graphics.DrawRectangles(Pens.Black, tabCovers)
        e.Graphics.DrawString("RAZEM", f, Brushes.Black, 63, tabW + 97)
        ' The net sum is concatenated as it stands, with no format string.
        e.Graphics.DrawString(My.Forms.CalculatorForm.NetTotal & " zł", f, Brushes.Black, 490 - e.Graphics.MeasureString(My.Forms.CalculatorForm.NetTotal & " zł", f).Width, tabW + 97)
        ' ToString("0.00") always gives two decimals on the gross total, e.g. 1000 × 1.23 prints
        ' 1230.00 zł.
        e.Graphics.DrawString(Math.Round(My.Forms.CalculatorForm.NetTotal * 1.23, 2).ToString("0.00") & " zł", f, Brushes.Black, 742 - e.Graphics.MeasureString(Math.Round(My.Forms.CalculatorForm.NetTotal * 1.23, 2).ToString("0.00") & " zł", f).Width, tabW + 97)

        ' The caption sits 25 units above the table. DiscountNoteLabel's text goes at tabW + 120,
        ' 6 units below the totals row, which ends at tabW + 114.
        e.Graphics.DrawString("Wynik kalkulacji wstępnej przy założonych warunkach:", f, Brushes.Black, 60, tabW - 25)
        e.Graphics.DrawString(My.Forms.CalculatorForm.DiscountNoteLabel.Text, f, Brushes.Black, 60, tabW + 120)

        '////// STOPKA

        e.Graphics.DrawString("Niniejsza oferta ma charakter informacyjny i nie stanowi oferty handlowej w rozumieniu Kodeksu Cywilnego.", f, Brushes.Black, 60, tabW + 160)

        ' The footer rule is at tabW + 175 and the date line at + 200, so with tabW at 910 the
        ' date prints at y 1110.
        e.Graphics.DrawLine(Pens.Black, 60, tabW + 175, 666, tabW + 175)

        ' When concatenated, Date.Now becomes text in the current culture's format.
        e.Graphics.DrawString("Data sporządzenia: " & Date.Now & ".   " & My.Forms.CalculatorForm.VersionSuffix, f, Brushes.Black, 60, tabW + 200)

        'nagłowek

        f = New Font("Tahoma", 14)

        ' The header lines use fixed x values rather than measured centres, so changing these
        ' strings may shift their visual centring.
        e.Graphics.DrawString(podpis, f, Brushes.Black, 317, 40)

        f = New Font("Tahoma", 12)

        e.Graphics.DrawString(numer, f, Brushes.Black, 288, 65)
        e.Graphics.DrawString(telefony, f, Brushes.Black, 227, 85)

        ' The rule under the header is at y 110, above the first section heading at 140.
        e.Graphics.DrawLine(Pens.Black, 133, 110, 668, 110)

    End Sub

    ''' <summary>
    ''' Shows the print dialog seeded with the document's current printer settings. Only on OK are
    ''' the chosen settings copied back and Print called; Print raises PrintPage and so runs Drukuj.
    ''' Whatever the dialog result, CalculatorForm is re-enabled before this form closes, undoing
    ''' the disable done in Load.
    ''' </summary>
    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click

        PrintSetupDialog.PrinterSettings = DocumentToPrint.PrinterSettings
        If PrintSetupDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            DocumentToPrint.PrinterSettings = PrintSetupDialog.PrinterSettings
            DocumentToPrint.Print()
        End If

        My.Forms.CalculatorForm.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without printing and restores CalculatorForm, as PrintButton does after printing.
    ''' </summary>
    Private Sub BTN_ANULUJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_ANULUJ.Click

        My.Forms.CalculatorForm.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' The four hinge radio handlers share one pattern. Each adds to reczne. While its hinge is
    ''' checked, it clears and disables the handle radio on the same side, so hinge and handle marks
    ''' cannot share a side. Radio_zd pairs with RadioHandleUd.
    ''' </summary>
    Private Sub Radio_zd_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_zd.CheckedChanged

        ' Runs on both check and uncheck, so moving the choice from one hinge radio to another
        ' adds 2. Drukuj only tests whether reczne is 0.
        reczne = reczne + 1

        If Radio_zd.Checked = True Then
            RadioHandleUd.Checked = False
            RadioHandleUd.Enabled = False
        Else
            ' Unchecking re-enables the handle radio but does not check it again.
            RadioHandleUd.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' RadioHingeZl pairs with Radio_ul; both draw on the left of the sketch.
    ''' </summary>
    Private Sub RadioHingeZl_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioHingeZl.CheckedChanged

        reczne = reczne + 1

        If RadioHingeZl.Checked = True Then
            Radio_ul.Checked = False
            Radio_ul.Enabled = False
        Else
            Radio_ul.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Radio_zp pairs with Radio_up; both draw on the right.
    ''' </summary>
    Private Sub Radio_zp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_zp.CheckedChanged

        reczne = reczne + 1

        If Radio_zp.Checked = True Then
            Radio_up.Checked = False
            Radio_up.Enabled = False
        Else
            Radio_up.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' RadioHingeZg pairs with Radio_ug; both draw along the top.
    ''' </summary>
    Private Sub RadioHingeZg_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioHingeZg.CheckedChanged

        reczne = reczne + 1

        If RadioHingeZg.Checked = True Then
            Radio_ug.Checked = False
            Radio_ug.Enabled = False
        Else
            Radio_ug.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Lets through Enter (13), Backspace (8) and characters that IsNumeric accepts. Any other key
    ''' shows a message and is dropped by setting Handled, so it never reaches the box.
    ''' </summary>
    Private Sub SpacingTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SpacingTextBox.KeyPress

        If Not Asc(e.KeyChar) = 13 AndAlso Not Asc(e.KeyChar) = 8 AndAlso Not IsNumeric(e.KeyChar) Then

            MessageBox.Show("Proszę podać rozstaw uchwytu w milimetrach.", "ROZSTAW")
            e.Handled = True

        End If

    End Sub

    ''' <summary>
    ''' Runs on every edit, so handleSpacing matches the current text whenever Drukuj runs.
    ''' </summary>
    Private Sub SpacingTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpacingTextBox.TextChanged

        ' TryParse leaves handleSpacing at 0 when the text is empty or not an Integer, so a cleared box prints
        ' a spacing of 0 on the sketch.
        Integer.TryParse(Me.SpacingTextBox.Text, handleSpacing)

    End Sub

    ''' <summary>
    ''' Maps the combo position to the brand text that Drukuj prints under the hinge caption.
    ''' </summary>
    Private Sub HingeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HingeComboBox.SelectedIndexChanged

        ' SelectedIndex is -1 when typed text matches no item. In that case no Case matches and hingeBrand
        ' keeps the last brand chosen.
        Select Case HingeComboBox.SelectedIndex

            Case 0

                hingeBrand = "BLUM"

            Case 1

                hingeBrand = "FGV"

            Case 2

                hingeBrand = "GRASS"

        End Select

    End Sub

    ''' <summary>
    ''' Runs before the form is shown. It clears reczne, disables CalculatorForm while this form is
    ''' open, and hides the handle radios and the eight side check boxes. It then enables the hinge
    ''' and handle controls according to which services are ticked on CalculatorForm.
    ''' </summary>
    Private Sub PrintSettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If InitializeComponent set a hinge radio's Checked, that event ran before Load. This
        ' reset discards its count, so the default dimensions print until the user changes a hinge
        ' radio.
        reczne = 0
        My.Forms.CalculatorForm.Enabled = False

        ' The handle side radios stay hidden until SpacingCheckBox is ticked. The support check
        ' boxes stay hidden until chkpodnos is ticked.
        RadioHandleUd.Visible = False
        Radio_up.Visible = False
        Radio_ug.Visible = False
        Radio_ul.Visible = False

        ' These side check boxes are shown together by chkpodnos_CheckedChanged.
        CheckTop1.Visible = False
        CheckRight1.Visible = False
        CheckBottom1.Visible = False
        CheckLeft1.Visible = False
        CheckTop2.Visible = False
        CheckRight2.Visible = False
        CheckBottom2.Visible = False
        CheckLeft2.Visible = False

        ' ProfileHoleCheckBox (drilling in the profile) enables the handle controls, and HingeMillingCheckBox (frame milling for
        ' hinges) enables the hinge controls. The four branches cover every combination of the
        ' two. The spacing box always starts disabled until the handle checkbox is ticked.
        If Not My.Forms.CalculatorForm.ProfileHoleCheckBox.Checked And Not My.Forms.CalculatorForm.HingeMillingCheckBox.Checked Then
            '(frez i wierc-off)
            Radio_zp.Enabled = False
            RadioHingeZl.Enabled = False
            RadioHingeZg.Enabled = False
            Radio_zd.Enabled = False
            HingeComboBox.Enabled = False
            Radio_up.Enabled = False
            Radio_ul.Enabled = False
            Radio_ug.Enabled = False
            RadioHandleUd.Enabled = False
            lblrozstaw.Enabled = False
            Me.SpacingTextBox.Enabled = False
            SupportTextBox.Enabled = False
            SupportLabel.Enabled = False
            chkpodnos.Enabled = False
            SpacingCheckBox.Enabled = False

        ElseIf My.Forms.CalculatorForm.ProfileHoleCheckBox.Checked And Not My.Forms.CalculatorForm.HingeMillingCheckBox.Checked Then '(frez-off wierc-on)
            ' Handle drilling only. Handle radios, chkpodnos and SpacingCheckBox are enabled,
            ' while the spacing and support boxes stay disabled until their check boxes are
            ' ticked.
            Radio_zp.Enabled = False
            RadioHingeZl.Enabled = False
            RadioHingeZg.Enabled = False
            Radio_zd.Enabled = False
            HingeComboBox.Enabled = False
            Radio_up.Enabled = True
            Radio_ul.Enabled = True
            Radio_ug.Enabled = True
            RadioHandleUd.Enabled = True
            lblrozstaw.Enabled = False
            Me.SpacingTextBox.Enabled = False
            SupportTextBox.Enabled = False
            SupportLabel.Enabled = False
            chkpodnos.Enabled = True
            SpacingCheckBox.Enabled = True

        ElseIf Not My.Forms.CalculatorForm.ProfileHoleCheckBox.Checked And My.Forms.CalculatorForm.HingeMillingCheckBox.Checked Then '(frez-on wierc-off)

            ' Hinge milling only. Hinge radios and HingeComboBox are enabled, and every handle
            ' control is disabled.
            Radio_zp.Enabled = True
            RadioHingeZl.Enabled = True
            RadioHingeZg.Enabled = True
            Radio_zd.Enabled = True
            HingeComboBox.Enabled = True
            Radio_up.Enabled = False
            Radio_ul.Enabled = False
            Radio_ug.Enabled = False
            RadioHandleUd.Enabled = False
            lblrozstaw.Enabled = False
            Me.SpacingTextBox.Enabled = False
            SupportTextBox.Enabled = False
            SupportLabel.Enabled = False
            chkpodnos.Enabled = False
            SpacingCheckBox.Enabled = False

        ElseIf My.Forms.CalculatorForm.ProfileHoleCheckBox.Checked And My.Forms.CalculatorForm.HingeMillingCheckBox.Checked Then '(frez-on wierc-on)

            ' Both services ticked, so hinge and handle controls are enabled together.
            Radio_zp.Enabled = True
            RadioHingeZl.Enabled = True
            RadioHingeZg.Enabled = True
            Radio_zd.Enabled = True
            Radio_up.Enabled = True
            Radio_ul.Enabled = True
            Radio_ug.Enabled = True
            RadioHandleUd.Enabled = True
            lblrozstaw.Enabled = False
            Me.SpacingTextBox.Enabled = False
            SupportTextBox.Enabled = False
            SupportLabel.Enabled = False
            SupportTextBox.Enabled = False
            chkpodnos.Enabled = True
            SpacingCheckBox.Enabled = True

            My.Forms.CalculatorForm.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Ticking SpacingCheckBox enables the spacing input and shows the four handle radios, and
    ''' unticking disables and hides them. Hiding does not uncheck a radio, and Drukuj tests
    ''' Checked, not Visible.
    ''' </summary>
    Private Sub SpacingCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpacingCheckBox.CheckedChanged

        If SpacingCheckBox.Checked Then

            SpacingTextBox.Enabled = True
            Me.lblrozstaw.Enabled = True
            Radio_ug.Visible = True
            RadioHandleUd.Visible = True
            Radio_ul.Visible = True
            Radio_up.Visible = True

        Else

            SpacingTextBox.Enabled = False
            Me.lblrozstaw.Enabled = False
            Radio_ug.Visible = False
            RadioHandleUd.Visible = False
            Radio_ul.Visible = False
            Radio_up.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Shows or hides all eight side check boxes, and enables or disables the support box and its
    ''' label, in one step.
    ''' </summary>
    Private Sub chkpodnos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkpodnos.CheckedChanged

        If chkpodnos.Checked Then

            Me.SupportTextBox.Enabled = True
            Me.SupportLabel.Enabled = True
            CheckTop1.Visible = True
            CheckBottom1.Visible = True
            CheckBottom2.Visible = True
            CheckTop2.Visible = True
            CheckLeft1.Visible = True
            CheckLeft2.Visible = True
            CheckRight1.Visible = True
            CheckRight2.Visible = True

        Else

            Me.SupportTextBox.Enabled = False
            Me.SupportLabel.Enabled = False
            CheckTop1.Visible = False
            CheckBottom1.Visible = False
            CheckBottom2.Visible = False
            CheckTop2.Visible = False
            CheckLeft1.Visible = False
            CheckLeft2.Visible = False
            CheckRight1.Visible = False
            CheckRight2.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' CheckTop1 and CheckBottom1 are kept as a pair, as are CheckLeft1 and CheckRight1. Checking
    ''' one side checks its opposite and disables the other pair. Setting the partner's Checked
    ''' raises its handler, which sets this box to the value it already holds. CheckedChanged fires
    ''' only on a real change, so the chain stops after one round.
    ''' </summary>
    Private Sub CheckBottom1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBottom1.CheckedChanged

        If CheckBottom1.Checked Then

            ' For example, ticking CheckBottom1 ticks CheckTop1 and disables CheckRight1 and
            ' CheckLeft1. CheckTop1's handler then repeats the same disabling.
            CheckTop1.Checked = True
            CheckRight1.Enabled = False
            CheckLeft1.Enabled = False

        Else

            ' Unticking also unticks the partner and re-enables the crossing pair.
            CheckTop1.Checked = False
            CheckRight1.Enabled = True
            CheckLeft1.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Mirror of CheckBottom1's handler for the same top/bottom pair.
    ''' </summary>
    Private Sub CheckTop1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckTop1.CheckedChanged

        If CheckTop1.Checked Then

            CheckBottom1.Checked = True
            CheckRight1.Enabled = False
            CheckLeft1.Enabled = False

        Else

            CheckBottom1.Checked = False
            CheckRight1.Enabled = True
            CheckLeft1.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Left/right pair: checking CheckLeft1 checks CheckRight1 and disables CheckTop1 and
    ''' CheckBottom1.
    ''' </summary>
    Private Sub CheckLeft1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckLeft1.CheckedChanged

        If CheckLeft1.Checked Then

            CheckRight1.Checked = True
            CheckTop1.Enabled = False
            CheckBottom1.Enabled = False

        Else

            CheckRight1.Checked = False
            CheckTop1.Enabled = True
            CheckBottom1.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Mirror of CheckLeft1's handler for the same left/right pair.
    ''' </summary>
    Private Sub CheckRight1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckRight1.CheckedChanged

        If CheckRight1.Checked Then

            CheckLeft1.Checked = True
            CheckTop1.Enabled = False
            CheckBottom1.Enabled = False

        Else

            CheckLeft1.Checked = False
            CheckTop1.Enabled = True
            CheckBottom1.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Same key filter as SpacingTextBox, with a different message. Enter, Backspace and characters
    ''' that IsNumeric accepts pass; any other key is dropped.
    ''' </summary>
    Private Sub SupportTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SupportTextBox.KeyPress

        If Not Asc(e.KeyChar) = 13 AndAlso Not Asc(e.KeyChar) = 8 AndAlso Not IsNumeric(e.KeyChar) Then

            MessageBox.Show("Tylko cyfry", "N")
            e.Handled = True

        End If

    End Sub
End Class
