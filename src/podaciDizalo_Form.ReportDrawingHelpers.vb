' Lays out the parts of a multi-page printed report on a GDI+ Graphics surface: headings, numbered
' sections, images, bordered table rows and note boxes. Each Draw function takes a top offset and
' positions itself from the shared layout fields _marginLeft, _contentWidth, _marginRight and
' _bottomLimit. It returns a height that the caller adds to its running Y. Functions that check
' the page bottom set _forcePageBreak to True when the block did not fit and was not drawn; the
' numbering ones also undo their counter step, so the same number is used on the next page.
' Section numbers come from _bitMaskB, _bitMaskC and _bitMaskD, and raising one level resets the
' level below it, so a level-one block must come before its paragraphs. PrintFixedElement advances
' _currentY and asks for another page once it passes _bottomLimit.
Imports System.Drawing.Printing

Partial Public Class podaciDizalo_Form
    Inherits Form

    ' Printing variables

    Private Function DrawCenteredHeading(ByVal a As Graphics, ByVal naziv As String, ByVal Margins As Single) As Single
        ' Draws the title in red 16pt bold, centred across the content area, and returns the font
        ' height plus 50 units of spacing. With _contentWidth 700 and a title 300 wide, X is
        ' _marginLeft + 200, and a 25 unit line height returns 75. There is no bottom check, so
        ' _forcePageBreak is always cleared.
        Dim myFont As New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Red)
        Dim myHeight As Integer = System.Convert.ToInt32(myFont.GetHeight(a))
        Dim myWidth As Integer = System.Convert.ToInt32(a.MeasureString(naziv, myFont).Width)
        ' The division gives a Double that is rounded to Integer on assignment. A title wider than
        ' _contentWidth gives a negative offset and starts left of the margin.
        Dim myX As Integer = _marginLeft + (_contentWidth - myWidth) / 2
        Dim myY As Integer = Margins
        a.DrawString(naziv, myFont, myBrush, myX, myY)
        _forcePageBreak = False
        myBrush.Dispose()
        myFont.Dispose()
        Return myHeight + 20 + 30
    End Function

    ''' <summary>
    ''' Draws one line of 8.1pt black text at the left margin at the given Y, with no wrapping or
    ''' bottom check. It returns only one font line height and leaves _forcePageBreak unchanged.
    ''' </summary>
    Private Function DrawSmallText(ByVal a As Graphics, ByVal naziv As String, ByVal Margins As Single) As Single
        Dim myFont As New System.Drawing.Font(StringTable.aeo(-457121470), 8.1!, System.Drawing.FontStyle.Regular)
        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        Dim myHeight As Integer = System.Convert.ToInt32(myFont.GetHeight(a))
        Dim myWidth As Integer = System.Convert.ToInt32(a.MeasureString(naziv, myFont).Width)
        Dim myX As Integer = _marginLeft
        Dim myY As Integer = Margins
        a.DrawString(naziv, myFont, myBrush, myX, myY)
        myBrush.Dispose()
        myFont.Dispose()
        Return myHeight
    End Function

    ''' <summary>
    ''' Draws a top-level section heading in blue 16pt bold across the full content width, prefixed
    ''' with the next value of _bitMaskB; when _bitMaskB was 2 the text becomes "3.Title". Line
    ''' breaks are turned into spaces first, so the wrap estimate below depends only on the measured
    ''' width.
    ''' </summary>
    Private Function DrawNumberedBlock(ByVal a As Graphics, ByVal name As String, ByVal myText As String, ByVal myY As Single, ByVal Margins As UInteger, ByVal red As UInteger) As Single
        myText = myText.Replace(Environment.NewLine, " ")

        ' The level-one counter is advanced before drawing, and _bitMaskC is reset so the
        ' paragraphs that follow restart at B.1.
        _bitMaskB += 1
        _bitMaskC = 0
        myText = _bitMaskB & "." & myText

        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Blue)
        Dim myFont As New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)

        Dim myHeight As Integer = Convert.ToInt32(myFont.GetHeight(a))
        Dim myWidth1 As Integer
        Dim myRect As New Rectangle
        myRect.Width = 1 * _contentWidth

        ' Estimated line count is the measured width integer-divided by the rectangle width less
        ' 8, plus one. With _contentWidth 700 and a measured width of 1500, 1500 \ 692 = 2, giving
        ' 3 lines. Each line gets the font height plus 2, so a 26 unit font gives 3*26 + 6 = 84.
        myWidth1 = a.MeasureString(myText, myFont).Width \ (myRect.Width - 8) + 1
        myRect.Height = myHeight * myWidth1 + 2 * myWidth1
        myRect.X = _marginLeft
        myRect.Y = myY + Margins
        ' The heading is drawn only if it, plus a 300 unit reserve, ends above _bottomLimit, so at
        ' least 300 units stay free below it for what follows. Otherwise nothing is drawn, the
        ' counter step is undone so the number is reused on the next page, and _forcePageBreak
        ' tells the caller to break.
        If myY + Margins + myRect.Height + 300 < _bottomLimit Then
            a.DrawString(myText, myFont, myBrush, myRect)
            _forcePageBreak = False
        Else
            _bitMaskB -= 1
            _forcePageBreak = True
        End If

        myBrush.Dispose()
        myFont.Dispose()
        ' The returned height is the same whether or not the heading was drawn, so callers must
        ' read _forcePageBreak rather than the return value.
        Return myRect.Height + Margins + red
    End Function

    'Printing continue
    Private Function DrawNumberedBlockNoPageCheck(ByVal a As Graphics, ByVal name As String, ByVal myText As String, ByVal myY As Single, ByVal Margins As UInteger, ByVal red As UInteger) As Single
        ' Draws the same heading as DrawNumberedBlock but without a bottom check. Instead, any
        ' section after the first that is not already at the top margin forces a page break,
        ' resets _currentY to _marginTop and returns 0 without drawing or numbering. On the new
        ' page, where myY equals _marginTop, the guard passes and the heading is drawn, so each
        ' later section starts a fresh page.
        If myY > _marginTop And _bitMaskB > 0 Then
            _forcePageBreak = True
            _currentY = _marginTop
            Return 0
        End If

        myText = myText.Replace(Environment.NewLine, " ")

        _bitMaskB += 1
        _bitMaskC = 0
        myText = _bitMaskB & "." & myText

        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Blue)
        Dim myFont As New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)

        Dim myHeight As Integer = Convert.ToInt32(myFont.GetHeight(a))
        Dim myWidth1 As Integer
        Dim myRect As New Rectangle
        myRect.Width = 1 * _contentWidth

        myWidth1 = a.MeasureString(myText, myFont).Width \ (myRect.Width - 8) + 1
        myRect.Height = myHeight * myWidth1 + 2 * myWidth1
        myRect.X = _marginLeft
        myRect.Y = myY + Margins

        ' There is no fit test here: once past the top-of-page guard, the heading is always drawn
        ' and _forcePageBreak is left as it was.
        a.DrawString(myText, myFont, myBrush, myRect)
        myBrush.Dispose()
        myFont.Dispose()
        Return myRect.Height + Margins + red
    End Function

    ''' <summary>
    ''' Draws a second-level paragraph in blue 14pt, indented 20 units from the left margin. It is
    ''' numbered "B.C." from the current _bitMaskB and the incremented _bitMaskC, and it resets
    ''' _bitMaskD so third-level items restart at 1.
    ''' </summary>
    Private Function DrawNumberedParagraph(ByVal a As Graphics, ByVal name As String, ByVal myText As String, ByVal myY As Single, ByVal Margins As UInteger, ByVal red As UInteger) As Single
        Dim myFont As New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Blue)
        Dim myHeight As Integer = System.Convert.ToInt32(myFont.GetHeight(a))
        Dim myWidth As Integer = System.Convert.ToInt32(a.MeasureString(myText, myFont).Width)
        Dim myRect As New Rectangle

        myRect.Width = _contentWidth
        ' Each line gets the font height plus 2, times the line count estimated from the measured
        ' width over the full content width, with no 8 unit allowance here. For a 22 unit font and
        ' text 1600 wide on a 700 wide area, 1600 \ 700 + 1 = 3 lines, so the height is 72.
        myRect.Height = (myHeight + 2) * (myWidth \ _contentWidth + 1)
        myRect.X = _marginLeft + 20
        myRect.Y = myY + Margins
        _bitMaskC += 1
        _bitMaskD = 0
        ' LineLimit makes DrawString show only whole lines that fit the rectangle, so an
        ' underestimated line count drops the last line instead of drawing half of it.
        Dim myStringFormat As New StringFormat(StringFormatFlags.LineLimit)
        ' A 220 unit reserve is kept below the paragraph. If it does not fit, nothing is drawn and
        ' _bitMaskC is rolled back so the paragraph keeps its number on the next page.
        If myY + Margins + myRect.Height + 220 < _bottomLimit Then
            a.DrawString(_bitMaskB & "." & _bitMaskC & "." & myText, myFont, myBrush, myRect, myStringFormat)
            _forcePageBreak = False
        Else
            _forcePageBreak = True
            _bitMaskC -= 1
        End If
        myStringFormat.Dispose()
        myBrush.Dispose()
        myFont.Dispose()
        Return myRect.Height + Margins + red
    End Function

    ''' <summary>
    ''' Third-level version of DrawNumberedParagraph: black 14pt text numbered "B.C.D." with
    ''' _bitMaskD incremented, using the same indent and height estimate and a 250 unit reserve.
    ''' When the text does not fit, _bitMaskD is restored and _forcePageBreak is set.
    ''' </summary>
    Private Function DrawSubNumberedParagraph(ByVal a As Graphics, ByVal name As String, ByVal myText As String, ByVal myY As Single, ByVal Margins As UInteger, ByVal red As UInteger) As Single
        Dim myFont As New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular)
        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        Dim myHeight As Integer = System.Convert.ToInt32(myFont.GetHeight(a))
        Dim myWidth As Integer = System.Convert.ToInt32(a.MeasureString(myText, myFont).Width)
        Dim myRect As New Rectangle

        myRect.Width = _contentWidth
        myRect.Height = (myHeight + 2) * (myWidth \ _contentWidth + 1)
        myRect.X = _marginLeft + 20
        myRect.Y = myY + Margins

        _bitMaskD += 1
        Dim myStringFormat As New StringFormat(StringFormatFlags.LineLimit)

        If myY + Margins + myRect.Height + 250 < _bottomLimit Then

            a.DrawString(_bitMaskB & "." & _bitMaskC & "." & _bitMaskD & "." & myText, myFont, myBrush, myRect, myStringFormat)
            _forcePageBreak = False

        Else
            _bitMaskD -= 1
            _forcePageBreak = True
        End If
        myStringFormat.Dispose()
        myBrush.Dispose()
        myFont.Dispose()
        Return myRect.Height + Margins + red
    End Function

    ''' <summary>
    ''' Draws an image centred between _marginLeft and _marginRight at Margins + width, scaled to
    ''' the given size; with margins 50 and 750 and a 300 wide image, X is (800 - 300) / 2 = 250. A
    ''' Nothing image draws nothing and requests no page break, while an image that would cross
    ''' _bottomLimit is skipped and requests one. The return is image height plus Redni plus width,
    ''' whether or not the image was drawn, and it does not include Margins.
    ''' </summary>
    Private Function DrawImageBlock(ByRef a As Graphics, ByRef slika As Image, ByVal Margins As Single, ByVal width As UInteger, ByVal Redni As UInteger, ByVal slikaWidth As Single, ByVal slikaHeight As Single) As Single
        Dim myX As Integer = (_marginRight + _marginLeft - slikaWidth) / 2
        Dim myY As Integer = Margins + width
        _forcePageBreak = False
        ' VB's And evaluates both sides, which does no harm here because the size comparison does
        ' not use slika.
        If Not slika Is Nothing And Margins + width + slikaHeight < _bottomLimit Then
            a.DrawImage(slika, myX, myY, slikaWidth, slikaHeight)
        ElseIf slika IsNot Nothing Then
            _forcePageBreak = True
        End If
        Return slikaHeight + Redni + width
    End Function

    ''' <summary>
    ''' Draws the klasaEnergetske_msg text in 10pt, then the image 50 units below it. The image is
    ''' right-aligned to _marginRight, and the text starts 50 units right of the image's left edge.
    ''' The text is drawn before the fit test, so it appears even when the image is held back.
    ''' </summary>
    Private Function DrawMessageWithImage(ByRef a As Graphics, ByRef slika As Image, ByVal Margins As Single, ByVal width As UInteger, ByVal Redni As UInteger, ByVal slikaWidth As Single, ByVal slikaHeight As Single) As Single
        Dim myX As Integer = _marginRight - slikaWidth
        Dim myY As Integer = Margins + width
        Using msgFont As New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular), msgBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
            a.DrawString(klasaEnergetske_msg, msgFont, msgBrush, myX + 50, myY)
        End Using
        ' Unlike DrawImageBlock, a Nothing image also sets _forcePageBreak here.
        If Not slika Is Nothing And Margins + width + 50 + slikaHeight < _bottomLimit Then
            a.DrawImage(slika, myX, myY + 50, slikaWidth, slikaHeight)
            _forcePageBreak = False
        Else
            _forcePageBreak = True
        End If
        ' The returned height counts the image, Redni and width but not the 50 unit gap above the
        ' image.
        Return slikaHeight + Redni + width
    End Function

    'Printanje institucije
    Private Function DrawTwoColumnRow(ByRef a As Graphics, ByVal stariNaziv As String, _
    ByVal noviNaziv As String, ByVal Margins As Single, ByVal width As UInteger, ByVal Redni As UInteger) As Single
        ' Font postavke
        stariNaziv = stariNaziv.Replace(Environment.NewLine, " ")
        ' Draws one table row of two equal half-width cells with dark gray borders, wrapping each
        ' text inside its cell. Both fonts are the same 12pt Arial, so the height comparison
        ' always picks the same value. The row height uses the larger wrapped line count of the
        ' two cells, so both cells share one height. Line breaks are replaced by spaces before
        ' measuring.
        noviNaziv = noviNaziv.Replace(Environment.NewLine, " ")

        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        Dim myFont As New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Dim myFont_veci As New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Dim myHeight As Integer = System.Convert.ToInt32(myFont.GetHeight(a))
        Dim myHeight_veci As Integer = System.Convert.ToInt32(myFont_veci.GetHeight(a))
        Dim MaxHeight As Integer
        If (myHeight > myHeight_veci) Then
            MaxHeight = myHeight
        Else
            MaxHeight = myHeight_veci
        End If
        Dim myWidth As Integer = 0
        Dim myWidth_veci As Integer = 0

        Dim myRect As New Rectangle
        Dim myRect_veci As New Rectangle

        ' The expression is a Double rounded to Integer on assignment; for _contentWidth 701 it
        ' gives 350.5, which VB rounds to the even 350.
        myRect.Width = 5 * _contentWidth / 10
        myRect_veci.Width = 5 * _contentWidth / 10

        myWidth_veci = a.MeasureString(noviNaziv, myFont_veci).Width \ (myRect_veci.Width - 8) + 1
        myWidth = a.MeasureString(stariNaziv, myFont).Width \ (myRect.Width - 8) + 1

        Dim myMaxWidth As Integer
        If myWidth_veci > myWidth Then
            myMaxWidth = myWidth_veci
        Else
            myMaxWidth = myWidth
        End If
        ' Rows estimated at three or more lines get one spare line, giving slack for word
        ' wrapping, which can need more lines than the width ratio predicts. For 3 estimated lines
        ' and a 19 unit font, the height becomes 19*4 + 2*4 = 84.
        If myMaxWidth >= 3 Then
            myMaxWidth = myMaxWidth + 1
        End If

        myRect.Height = MaxHeight * myMaxWidth + 2 * myMaxWidth
        myRect_veci.Height = myRect.Height

        myRect.X = _marginLeft
        myRect.Y = width + Margins
        myRect_veci.X = _marginLeft + 5 * _contentWidth / 10
        myRect_veci.Y = myRect.Y

        ' The fit test has no reserve: the row is drawn only if its bottom stays above
        ' _bottomLimit. Otherwise nothing is drawn and _forcePageBreak is set. Either way, the
        ' return value is the row height plus Redni plus width.
        If width + Margins + myRect_veci.Height < _bottomLimit Then
            a.DrawRectangle(Pens.DarkGray, myRect)
            a.DrawRectangle(Pens.DarkGray, myRect_veci)

            a.DrawString(stariNaziv, myFont, myBrush, myRect)
            a.DrawString(noviNaziv, myFont_veci, myBrush, myRect_veci)

            _forcePageBreak = False
        Else
            _forcePageBreak = True
        End If
        myBrush.Dispose()
        myFont.Dispose()
        myFont_veci.Dispose()
        Return myRect_veci.Height + Redni + width
    End Function

    'Printanje firme
    Private Function DrawThreeColumnRow(ByRef a As Graphics, ByVal stariNaziv As String, ByVal novaAdresa As String, ByVal staraAdresa As String, _
    ByVal Margins As Single, ByVal width As UInteger, ByVal Redni As UInteger) As Single
        'With Arial font
        stariNaziv = stariNaziv.Replace(Environment.NewLine, " ")
        ' Draws a three-cell table row split 50/20/30 percent of the content width, with gray
        ' borders. All cells share one height taken from the largest wrapped line count, and no
        ' spare line is added, unlike the two-column rows. Text in the third cell may contain a
        ' "/" marker, handled below.
        novaAdresa = novaAdresa.Replace(Environment.NewLine, " ")
        staraAdresa = staraAdresa.Replace(Environment.NewLine, " ")

        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        Dim myFont As New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Dim myFont_Veci As New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Dim Font_Third As New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Dim myFont_Mala As New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Dim myHeight As Integer = System.Convert.ToInt32(myFont.GetHeight(a))
        Dim myHeight_Veci As Integer = System.Convert.ToInt32(myFont_Veci.GetHeight(a))
        Dim Third_Height As Integer = System.Convert.ToInt32(Font_Third.GetHeight(a))
        Dim MaxHeight As Integer = LayoutMath.Largest(myHeight, myHeight_Veci, Third_Height)
        Dim myWidth As Integer = 0
        Dim myWidth_Veci As Integer = 0
        Dim myRect As New Rectangle
        Dim myRect_Veci As New Rectangle
        Dim myRect_Third As New Rectangle

        myRect.Width = 5 * _contentWidth / 10
        myRect_Veci.Width = 2 * _contentWidth / 10
        myRect_Third.Width = 3 * _contentWidth / 10

        myWidth = a.MeasureString(stariNaziv, myFont).Width \ (myRect.Width - 8) + 1
        myWidth_Veci = a.MeasureString(novaAdresa, myFont_Veci).Width \ (myRect_Veci.Width - 8) + 1
        Dim Third_Width As Integer = a.MeasureString(staraAdresa, Font_Third).Width \ (myRect_Third.Width - 8) + 1
        Dim MaxWidth As Integer = LayoutMath.Largest(myWidth, myWidth_Veci, Third_Width)

        myRect.Height = MaxHeight * MaxWidth + 2 * MaxWidth
        myRect_Veci.Height = myRect.Height
        myRect_Third.Height = myRect.Height

        myRect.X = _marginLeft
        myRect.Y = width + Margins

        myRect_Veci.X = _marginLeft + 5 * _contentWidth / 10
        myRect_Veci.Y = myRect.Y

        myRect_Third.X = _marginLeft + 7 * _contentWidth / 10
        myRect_Third.Y = myRect.Y

        If width + Margins + myRect_Veci.Height < _bottomLimit Then
            a.DrawRectangle(Pens.DarkGray, myRect)
            a.DrawRectangle(Pens.DarkGray, myRect_Veci)
            a.DrawRectangle(Pens.DarkGray, myRect_Third)
            a.DrawString(stariNaziv, myFont, myBrush, myRect)
            a.DrawString(novaAdresa, myFont_Veci, myBrush, myRect_Veci)

            Dim text As String
            ' When the third text contains "/", the part before the first slash is drawn normally.
            ' The part after it is drawn in 8pt at the top of the cell, just right of the measured
            ' first part minus 3 units, so it sits raised after it; for "12/3" the "3" follows
            ' "12" in small type. Only the first slash splits the text.
            If staraAdresa.Contains("/") Then
                text = staraAdresa.Substring(staraAdresa.IndexOf("/") + 1)
                staraAdresa = staraAdresa.Substring(0, staraAdresa.IndexOf("/"))
                a.DrawString(staraAdresa, Font_Third, myBrush, myRect_Third)
                a.DrawString(text, myFont_Mala, myBrush, myRect_Third.X + a.MeasureString(staraAdresa, Font_Third).Width - 3, myRect_Third.Y + 0)
            Else
                a.DrawString(staraAdresa, Font_Third, myBrush, myRect_Third)
            End If

            _forcePageBreak = False
        Else
            _forcePageBreak = True
        End If
        myBrush.Dispose()
        myFont.Dispose()
        myFont_Veci.Dispose()
        Font_Third.Dispose()
        myFont_Mala.Dispose()
        Return myRect_Veci.Height + Redni + width
    End Function

    ''Ispis tablicne
    Private Function DrawFourColumnRow(ByRef a As Graphics, ByVal stariNaziv As String, ByVal noviNaziv As String, ByVal third As String, ByVal myText As String, _
                      ByVal Margins As Single, ByVal Redni As UInteger, ByVal width As UInteger) As Single

        'With Arial Font
        stariNaziv = stariNaziv.Replace(Environment.NewLine, " ")
        ' Draws a four-cell row split 50/20/20/10 percent, with the third cell using the same "/"
        ' small-text rule as DrawThreeColumnRow. The fourth cell's text is red when it is exactly
        ' "NE" and green for any other value, including an empty string. Redni comes before width
        ' in the parameters, and the row top is Margins + Redni, not Margins + width.
        noviNaziv = noviNaziv.Replace(Environment.NewLine, " ")
        third = third.Replace(Environment.NewLine, " ")

        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        Dim myBrush_Nedostatci As System.Drawing.SolidBrush
        If myText = "NE" Then
            myBrush_Nedostatci = New System.Drawing.SolidBrush(System.Drawing.Color.Red)
        Else
            myBrush_Nedostatci = New System.Drawing.SolidBrush(System.Drawing.Color.Green)
        End If
        Dim myFont As New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Dim myFont_veci As New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Dim Font_Third As New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Dim myFont_Mala As New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular)
        Dim Font_Fourth As New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)

        Dim myHeight As Integer = System.Convert.ToInt32(myFont.GetHeight(a))
        Dim myHeight_veci As Integer = System.Convert.ToInt32(myFont_veci.GetHeight(a))
        Dim Third_Height As Integer = System.Convert.ToInt32(Font_Third.GetHeight(a))
        Dim Fourth_Height As Integer = System.Convert.ToInt32(Font_Fourth.GetHeight(a))
        Dim MaxHeight As Integer = LayoutMath.Largest(myHeight, myHeight_veci, Third_Height, Fourth_Height)
        Dim myWidth As Integer = 0
        Dim myWidth_Veci As Integer = 0
        Dim myRect, myRect_Veci, myRect_Third, myRect_Fourth As New Rectangle

        myRect.Width = 5 * _contentWidth / 10
        myRect_Veci.Width = 2 * _contentWidth / 10
        myRect_Third.Width = 2 * _contentWidth / 10
        myRect_Fourth.Width = 1 * _contentWidth / 10

        myWidth = a.MeasureString(stariNaziv, myFont).Width \ (myRect.Width - 8) + 1
        myWidth_Veci = a.MeasureString(noviNaziv, myFont_veci).Width \ (myRect_Veci.Width - 8) + 1
        Dim third_width As Integer = a.MeasureString(third, Font_Third).Width \ (myRect_Third.Width - 8) + 1
        ' The fourth cell is only a tenth of the width, so a longer value there raises the line
        ' count, and so the height, of the whole row.
        Dim fourth_width As Integer = a.MeasureString(myText, Font_Fourth).Width \ (myRect_Fourth.Width - 8) + 1
        Dim MaxWidth As Integer = LayoutMath.Largest(myWidth, myWidth_Veci, third_width, fourth_width)

        myRect.Height = MaxHeight * MaxWidth + 2 * MaxWidth
        myRect_Veci.Height = myRect.Height
        myRect_Third.Height = myRect.Height
        myRect_Fourth.Height = myRect.Height

        myRect.X = _marginLeft
        myRect.Y = Margins + Redni

        myRect_Veci.X = _marginLeft + 5 * _contentWidth / 10
        myRect_Veci.Y = myRect.Y

        myRect_Third.X = _marginLeft + 7 * _contentWidth / 10
        myRect_Third.Y = myRect.Y

        myRect_Fourth.X = _marginLeft + 9 * _contentWidth / 10
        myRect_Fourth.Y = myRect.Y

        ' The fit test and return work as in the other row functions, so the caller gets the same
        ' height whether the row was drawn or held back.
        If Margins + Redni + myRect_Veci.Height < _bottomLimit Then
            Dim text As String
            a.DrawRectangle(Pens.DarkGray, myRect)
            a.DrawRectangle(Pens.DarkGray, myRect_Veci)
            a.DrawRectangle(Pens.DarkGray, myRect_Third)
            a.DrawRectangle(Pens.DarkGray, myRect_Fourth)
            a.DrawString(stariNaziv, myFont, myBrush, myRect)
            a.DrawString(noviNaziv, myFont_veci, myBrush, myRect_Veci)

            If third.Contains("/") Then
                text = third.Substring(third.IndexOf("/") + 1)
                third = third.Substring(0, third.IndexOf("/"))
                a.DrawString(third, Font_Third, myBrush, myRect_Third)
                a.DrawString(text, myFont_Mala, myBrush, myRect_Third.X + a.MeasureString(third, Font_Third).Width - 3, myRect_Third.Y + 0)
            Else
                a.DrawString(third, Font_Third, myBrush, myRect_Third)
            End If
            a.DrawString(myText, Font_Fourth, myBrush_Nedostatci, myRect_Fourth)
            _forcePageBreak = False
        Else
            _forcePageBreak = True
        End If
        myBrush.Dispose()
        myBrush_Nedostatci.Dispose()
        myFont.Dispose()
        myFont_veci.Dispose()
        Font_Third.Dispose()
        myFont_Mala.Dispose()
        Font_Fourth.Dispose()
        Return myRect_Veci.Height + width + Redni
    End Function

    'Ispis Zapažanja
    Private Function DrawLabeledNote(ByRef a As Graphics, ByVal stariNaziv As String, ByVal noviNaziv As String, ByVal Margins As Single, ByVal height As UInteger) As Single

        'With Arial Font
        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        ' Draws an optional 12pt label at Margins and, below it, a bordered box holding the note
        ' text in 10pt across the content width. The height parameter is the number of 10pt lines
        ' the box reserves, not a pixel height: 5 lines at 16 units give 82. There is no bottom
        ' check, so _forcePageBreak is always cleared and a tall note can run past the page
        ' bottom. Line breaks are kept in the note text.
        Dim myFont As New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Dim myFont_Mala As New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Dim myHeight As Integer = System.Convert.ToInt32(myFont_Mala.GetHeight(a))
        Dim myHeight_Veci As Integer = System.Convert.ToInt32(myFont.GetHeight(a))
        Dim myWidth As Integer = System.Convert.ToInt32(a.MeasureString(noviNaziv, myFont_Mala).Width)

        Dim myRect As New Rectangle
        myRect.Width = _contentWidth
        myRect.Height = myHeight * height + 2
        myRect.X = _marginLeft
        ' With a label, the box starts one small-font line plus 4 units below Margins. With an
        ' empty label, it starts just 2 units below, taking the space the label would use.
        If Not stariNaziv = String.Empty Then
            myRect.Y = Margins + myHeight + 4
        Else
            myRect.Y = Margins + 2
        End If

        Dim Margini_Left As Integer
        Margini_Left = myRect.X + 4
        Dim Margini_top As Integer
        Margini_top = Margins

        a.DrawString(stariNaziv, myFont, myBrush, Margini_Left, Margini_top)

        Dim myStringFormat As New StringFormat(StringFormatFlags.LineLimit)

        a.DrawRectangle(Pens.DarkGray, myRect)
        ' LineLimit clips the note to the whole lines that fit the reserved box, so longer text is
        ' cut off rather than spilling out.
        a.DrawString(Mid(noviNaziv, 1), myFont_Mala, myBrush, myRect, myStringFormat)

        _forcePageBreak = False

        myStringFormat.Dispose()
        myBrush.Dispose()
        myFont.Dispose()
        myFont_Mala.Dispose()
        ' The return adds the 12pt line height to the box height, counting the label row whether
        ' or not a label was given.
        Return myRect.Height + myHeight_Veci
    End Function

    'Ispis zapažanja testa
    Private Function DrawBoxedHeading(ByRef a As Graphics, ByVal naziv As String, ByVal Margins As Single) As Single
        ' Draws a 14pt bold heading centred in a black-framed box across the content width. The
        ' box has as many lines as the width estimate needs, with 4 units of padding per line.
        ' There is no bottom check and _forcePageBreak is left untouched; the return is just the
        ' box height, so the caller adds any spacing.
        Dim myFont As New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        Dim myHeight As Integer = System.Convert.ToInt32(myFont.GetHeight(a))
        Dim myWidth As Integer = System.Convert.ToInt32(a.MeasureString(naziv, myFont).Width)
        Dim myRect As New Rectangle
        Dim ves As Integer = 0
        myRect.Width = _contentWidth
        ves = a.MeasureString(naziv, myFont).Width \ (myRect.Width - 8) + 1
        myRect.Height = myHeight * ves + 4 * ves
        myRect.X = _marginLeft
        myRect.Y = Margins
        Dim myStringFormat As New StringFormat
        myStringFormat.Alignment = StringAlignment.Center
        a.DrawRectangle(Pens.Black, myRect)
        a.DrawString(Mid(naziv, 1), myFont, myBrush, myRect, myStringFormat)
        myStringFormat.Dispose()
        myBrush.Dispose()
        myFont.Dispose()
        Return myRect.Height
    End Function

    ''' <summary>
    ''' Draws text centred in a black frame that is always three 10pt lines tall, plus 2 units per
    ''' line, whatever the text length. LineLimit drops lines beyond what fits, and the return is
    ''' that fixed height.
    ''' </summary>
    Private Function DrawFramedLabel(ByRef a As Graphics, ByVal naziv As String, ByVal Margins As Single) As Single
        Dim myStringFormat As StringFormat
        Dim myFont As New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        Dim myHeight As Integer = System.Convert.ToInt32(myFont.GetHeight(a))
        Dim ves As Integer
        Dim myRect As New Rectangle
        myRect.Width = _contentWidth
        ves = 3
        myRect.Height = myHeight * ves + 2 * ves
        myRect.X = _marginLeft
        myRect.Y = Margins
        myStringFormat = New StringFormat(StringFormatFlags.LineLimit)
        myStringFormat.Alignment = StringAlignment.Center
        a.DrawRectangle(Pens.Black, myRect)
        a.DrawString(Mid(naziv, 1), myFont, myBrush, myRect, myStringFormat)
        myStringFormat.Dispose()
        myBrush.Dispose()
        myFont.Dispose()
        Return myRect.Height
    End Function

    ''' <summary>
    ''' Draws one centred line of red 11pt bold text at Margins + width, with no wrapping or bottom
    ''' check. It returns the line height plus Redni plus width, and _forcePageBreak is always
    ''' cleared.
    ''' </summary>
    Private Function DrawCenteredRedText(ByRef a As Graphics, ByVal naziv As String, ByVal Margins As Single, ByVal width As UInteger, ByVal Redni As UInteger) As Single
        Dim myFont As New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Red)
        Dim myHeight As Integer = System.Convert.ToInt32(myFont.GetHeight(a))
        Dim myWidth As Integer = System.Convert.ToInt32(a.MeasureString(naziv, myFont).Width)
        Dim myX As Integer = _marginLeft + (_contentWidth - myWidth) / 2
        Dim myY As Integer = Margins + width
        a.DrawString(naziv, myFont, myBrush, myX, myY)
        _forcePageBreak = False
        myBrush.Dispose()
        myFont.Dispose()
        Return myHeight + Redni + width
    End Function

    ''' <summary>
    ''' Advances the page cursor _currentY by dy for an element the caller has measured. When the
    ''' cursor passes _bottomLimit, the print event is told there are more pages and the cursor
    ''' returns to _marginTop; in that branch _forcePageBreak is left as it was, otherwise it is
    ''' cleared. e is passed ByRef, but only its HasMorePages property is set.
    ''' </summary>
    Public Sub PrintFixedElement(ByRef e As PrintPageEventArgs, ByVal dy As Single)
        _currentY += dy
        If _currentY > _bottomLimit Then
            e.HasMorePages = True
            _currentY = _marginTop
        Else
            _forcePageBreak = False
        End If
    End Sub

    ''' <summary>
    ''' Draws a two-cell row with each cell a quarter of the content width, so together they cover
    ''' the left half, with black borders and no bottom check. The left text is right-aligned and
    ''' the right text centred, both centred vertically in the shared row height. One StringFormat
    ''' is reused, so its Alignment changes between the two draws while LineAlignment stays Center.
    ''' Sizing follows DrawTwoColumnRow, including the spare line at three or more lines.
    ''' </summary>
    Private Function DrawTwoColumnAligned(ByRef a As Graphics, ByVal stariNaziv As String, ByVal noviNaziv As String, ByVal Margins As Single, ByVal width As UInteger, ByVal Redni As UInteger) As Single

        'With Arial Font
        noviNaziv = noviNaziv.Replace(Environment.NewLine, " ")
        stariNaziv = stariNaziv.Replace(Environment.NewLine, " ")

        Dim myBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        Dim myFont As New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Dim myFont_Veci As New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Dim myHeight As Integer = System.Convert.ToInt32(myFont.GetHeight(a))
        Dim myHeight_Veci As Integer = System.Convert.ToInt32(myFont_Veci.GetHeight(a))

        Dim MaxHeight As Integer
        If myHeight > myHeight_Veci Then
            MaxHeight = myHeight
        Else
            MaxHeight = myHeight_Veci
        End If
        Dim myWidth As Integer = 0
        Dim myWidth_Veci As Integer = 0

        Dim myRect As New Rectangle
        Dim myRect_Veci As New Rectangle

        myRect.Width = 1 * _contentWidth / 4
        myRect_Veci.Width = 1 * _contentWidth / 4

        myWidth_Veci = a.MeasureString(noviNaziv, myFont_Veci).Width \ (myRect_Veci.Width - 8) + 1
        myWidth = a.MeasureString(stariNaziv, myFont).Width \ (myRect.Width - 8) + 1

        Dim myMaxWidth As Integer
        If myWidth_Veci > myWidth Then
            myMaxWidth = myWidth_Veci
        Else
            myMaxWidth = myWidth
        End If
        If myMaxWidth >= 3 Then
            myMaxWidth = myMaxWidth + 1
        End If

        myRect.Height = MaxHeight * myMaxWidth + 2 * myMaxWidth
        myRect_Veci.Height = myRect.Height

        myRect.X = _marginLeft
        myRect.Y = width + Margins

        myRect_Veci.X = _marginLeft + 1 * _contentWidth / 4
        myRect_Veci.Y = myRect.Y

        a.DrawRectangle(Pens.Black, myRect)
        a.DrawRectangle(Pens.Black, myRect_Veci)

        Dim myStringFormat As New StringFormat

        myStringFormat.Alignment = StringAlignment.Far
        myStringFormat.LineAlignment = StringAlignment.Center

        a.DrawString(stariNaziv, myFont, myBrush, myRect, myStringFormat)

        myStringFormat.Alignment = StringAlignment.Center

        a.DrawString(noviNaziv, myFont_Veci, myBrush, myRect_Veci, myStringFormat)

        myStringFormat.Dispose()
        myBrush.Dispose()
        myFont.Dispose()
        myFont_Veci.Dispose()
        Return myRect_Veci.Height + Redni + width

    End Function
End Class
