Imports System.Drawing.Printing
Imports System.Drawing.Printing.PrinterSettings
Imports System.Drawing.Text



''' <summary>
''' Prints one badge per prt call. The fields hold the current job because the PrintPage handler
''' receives only the event arguments.
''' </summary>
Public Class myPrinter
    Friend sn As String
    Friend name As String
    Friend company As String
    Friend extra1 As String
    Friend extra2 As String

    ''' <summary>
    ''' Stores the job, then prints one page at the configured badge size on frmMain.printer; Print
    ''' returns only after the page has been rendered.
    ''' </summary>
    Public Sub prt(sn As String, name As String, company As String, extra1 As String, extra2 As String)

        Me.sn = sn
        Me.name = name
        Me.company = company
        Me.extra1 = extra1
        Me.extra2 = extra2


        Dim myDoc As New System.Drawing.Printing.PrintDocument
        ' PaperSize takes hundredths of an inch, so a width of 350 and a height of 225 give a 3.5
        ' by 2.25 inch badge.
        myDoc.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("Custom", My.Settings.BadgeWidth, My.Settings.BadgeHeight)
        Using myDoc
            myDoc.PrinterSettings.PrinterName = frmMain.printer
            ' The handler is attached only for this document's Print call. HasMorePages is never
            ' set, so exactly one page is produced.
            AddHandler myDoc.PrintPage, AddressOf PrintPageHandler
            myDoc.Print()
            RemoveHandler myDoc.PrintPage, AddressOf PrintPageHandler
        End Using

    End Sub

    ''' <summary>
    ''' Lays out the badge from My.Settings: name and company shrink to fit the badge width, while
    ''' serial, barcode and extra1 print at their configured sizes. Every item has its own offset,
    ''' bold flag and alignment.
    ''' </summary>
    Private Sub PrintPageHandler(ByVal sender As System.Object, ByVal args As System.Drawing.Printing.PrintPageEventArgs)

        'SN Settings------------------------------------------------------------------

        Dim SNFont As System.Drawing.Font
        Dim SNfontStyle As FontStyle
        Dim SNRectangle As System.Drawing.Rectangle
        Dim snStringFormat As StringFormat
        Dim snFontsize As Integer




        'Name Settings----------------------------------------------------------------------

        Dim NameFont As System.Drawing.Font
        Dim NamefontStyle As FontStyle
        Dim NameRectangle As System.Drawing.Rectangle
        Dim nameStringFormat As StringFormat

        'Company Settings--------------------------------------------------------------------

        Dim CompanyFont As System.Drawing.Font
        Dim Companyfontstyle As FontStyle
        Dim CompanyRECTANGLE As System.Drawing.Rectangle
        Dim CompanystringFormat As StringFormat
        Dim companyFontsize As Integer
        Dim companyMyFont As Font
        Dim fontsize As Integer
        Dim actualwidth As SizeF
        Dim myFont As Font

        'Name Settings
        fontsize = My.Settings.NameFontSize

        ' Bold is chosen only by the exact string "Yes"; any other value gives regular.
        If My.Settings.NameBold = "Yes" Then
            NameFont = New System.Drawing.Font("Arial", fontsize, FontStyle.Bold)
        Else
            NameFont = New System.Drawing.Font("Arial", fontsize, FontStyle.Regular)
        End If


        ' Printer graphics measure in hundredths of an inch by default, matching BadgeWidth. For
        ' example, a name measuring 410 at 14pt against a width of 350 drops to 13pt and is
        ' remeasured, repeating until it measures 350 or less. If the text does not fit even at
        ' 1pt, the size reaches 0 and the Font constructor throws.
        actualwidth = args.Graphics.MeasureString(name, NameFont)
        While actualwidth.Width > My.Settings.BadgeWidth

            NameFont.Dispose()
            fontsize = fontsize - 1
            If My.Settings.NameBold = "Yes" Then
                NameFont = New System.Drawing.Font("Arial", fontsize, FontStyle.Bold)
            Else
                NameFont = New System.Drawing.Font("Arial", fontsize, FontStyle.Regular)
            End If


            actualwidth = args.Graphics.MeasureString(name, NameFont)

        End While

        ' The fitted size is kept in a style-free font; bold or regular is applied when the name
        ' is drawn.
        myFont = New Font("Arial", fontsize)


        ' The rectangle starts at the offset but spans the full badge size, so text wraps or clips
        ' inside that area.
        NameRectangle = New Rectangle(My.Settings.NameOffsetLeft, My.Settings.NameOffsetTop, My.Settings.BadgeWidth, My.Settings.BadgeHeight)

        If My.Settings.NameBold = "Yes" Then
            NamefontStyle = FontStyle.Bold
        Else
            NamefontStyle = FontStyle.Regular
        End If

        nameStringFormat = New StringFormat

        ' "Left" maps to Near and "Center" to Center; any other value, including an empty one,
        ' right-aligns.
        If My.Settings.NameAlignment = "Left" Then
            nameStringFormat.Alignment = StringAlignment.Near
        Else
            If My.Settings.NameAlignment = "Center" Then
                nameStringFormat.Alignment = StringAlignment.Center
            Else
                nameStringFormat.Alignment = StringAlignment.Far
            End If
        End If


        'Company Settings

        companyFontsize = My.Settings.CompanyFontSize

        If My.Settings.CompanyBold = "Yes" Then
            CompanyFont = New System.Drawing.Font("Arial", companyFontsize, FontStyle.Bold)
        Else
            CompanyFont = New System.Drawing.Font("Arial", companyFontsize, FontStyle.Regular)
        End If
        ' Same shrink-to-fit as the name, using the company's own size and bold setting.
        actualwidth = args.Graphics.MeasureString(company, CompanyFont)

        While actualwidth.Width > My.Settings.BadgeWidth

            CompanyFont.Dispose()
            companyFontsize = companyFontsize - 1
            If My.Settings.CompanyBold = "Yes" Then
                CompanyFont = New System.Drawing.Font("Arial", companyFontsize, FontStyle.Bold)
            Else
                CompanyFont = New System.Drawing.Font("Arial", companyFontsize, FontStyle.Regular)
            End If

            actualwidth = args.Graphics.MeasureString(company, CompanyFont)


        End While

        companyMyFont = New Font("Arial", companyFontsize)


        CompanyRECTANGLE = New Rectangle(My.Settings.CompanyOffsetLeft, My.Settings.CompanyOffsetTop, My.Settings.BadgeWidth, My.Settings.BadgeHeight)

        If My.Settings.CompanyBold = "Yes" Then
            Companyfontstyle = FontStyle.Bold
        Else
            Companyfontstyle = FontStyle.Regular
        End If

        CompanystringFormat = New StringFormat

        If My.Settings.CompanyAlignment = "Left" Then
            CompanystringFormat.Alignment = StringAlignment.Near
        Else
            If My.Settings.CompanyAlignment = "Center" Then
                CompanystringFormat.Alignment = StringAlignment.Center
            Else
                CompanystringFormat.Alignment = StringAlignment.Far
            End If
        End If

        'SN Settings-----------------------------------------------------------------------

        snFontsize = My.Settings.SNFontSize

        ' The serial is not shrunk, so a long serial can run past the badge width.
        If My.Settings.SNBold = "Yes" Then
            SNFont = New System.Drawing.Font("Arial", snFontsize, FontStyle.Bold)
        Else
            SNFont = New System.Drawing.Font("Arial", snFontsize, FontStyle.Regular)
        End If


        SNRectangle = New Rectangle(My.Settings.SNOffsetLeft, My.Settings.SNOffsetTop, My.Settings.BadgeWidth, My.Settings.BadgeHeight)

        snStringFormat = New StringFormat

        If My.Settings.SNAlignment = "Left" Then
            snStringFormat.Alignment = StringAlignment.Near
        Else
            If My.Settings.SNAlignment = "Center" Then
                snStringFormat.Alignment = StringAlignment.Center
            Else
                snStringFormat.Alignment = StringAlignment.Far
            End If
        End If

        If My.Settings.SNBold = "Yes" Then
            SNfontStyle = FontStyle.Bold
        Else
            SNfontStyle = FontStyle.Regular
        End If

        ' The barcode needs this font installed; if the family is missing, Font falls back to a
        ' default family and plain text prints instead of bars.
        Dim ffBarcode As New Font("Free 3 of 9 Extended", My.Settings.BCFontSize)



        '-- Initialize the drawing rectangle
        Dim bcRECTANGLE As New System.Drawing.Rectangle(My.Settings.BCOffsetLeft, My.Settings.BCOffsetTop, My.Settings.BadgeWidth, My.Settings.BadgeHeight)

        Dim bcStringFormat As System.Drawing.StringFormat

        bcStringFormat = New StringFormat

        If My.Settings.BCAlignment = "Left" Then
            bcStringFormat.Alignment = StringAlignment.Near
        Else
            If My.Settings.BCAlignment = "Center" Then
                bcStringFormat.Alignment = StringAlignment.Center
            Else
                bcStringFormat.Alignment = StringAlignment.Far
            End If
        End If


        If My.Settings.BCEnabled = "Yes" Then
            ' Asterisks are the Code 39 start and stop characters, so serial A12 is drawn as
            ' *A12*.
            args.Graphics.DrawString("*" & sn & "*", New System.Drawing.Font(ffBarcode, FontStyle.Regular), System.Drawing.Brushes.Black, bcRECTANGLE, bcStringFormat)
        End If



        'Extra 1 Settings-------------------------------------------------------------------

        Dim Ex1Font As System.Drawing.Font
        Dim Ex1fontStyle As FontStyle
        Dim Ex1RECTANGLE As System.Drawing.Rectangle
        Dim Ex1stringFormat As StringFormat
        Dim ex1Fontsize As Integer

        ' Extra1 prints at its configured size with no shrinking.
        ex1Fontsize = My.Settings.Ex1FontSize


        If My.Settings.Ex1Bold = "Yes" Then
            Ex1Font = New System.Drawing.Font("Arial", ex1Fontsize, FontStyle.Bold)
        Else
            Ex1Font = New System.Drawing.Font("Arial", ex1Fontsize, FontStyle.Regular)
        End If

        Ex1RECTANGLE = New Rectangle(My.Settings.Ex1OffsetLeft, My.Settings.Ex1OffsetTop, My.Settings.BadgeWidth, My.Settings.BadgeHeight)


        Ex1stringFormat = New StringFormat

        If My.Settings.Ex1Alignment = "Left" Then
            Ex1stringFormat.Alignment = StringAlignment.Near
        Else
            If My.Settings.Ex1Alignment = "Center" Then
                Ex1stringFormat.Alignment = StringAlignment.Center
            Else
                Ex1stringFormat.Alignment = StringAlignment.Far
            End If
        End If

        If My.Settings.Ex1Bold = "Yes" Then
            Ex1fontStyle = FontStyle.Bold
        Else
            Ex1fontStyle = FontStyle.Regular
        End If


        ' Text items are drawn last, in this order: serial, name, company, extra1. Each call
        ' builds a new Font from the base font plus the chosen style.
        args.Graphics.DrawString(sn, New System.Drawing.Font(SNFont, SNfontStyle), System.Drawing.Brushes.Black, SNRectangle, snStringFormat)

        args.Graphics.DrawString(name, New System.Drawing.Font(myFont, NamefontStyle), System.Drawing.Brushes.Black, NameRectangle, nameStringFormat)
        args.Graphics.DrawString(company, New System.Drawing.Font(companyMyFont, Companyfontstyle), System.Drawing.Brushes.Black, CompanyRECTANGLE, CompanystringFormat)

        args.Graphics.DrawString(extra1, New System.Drawing.Font(Ex1Font, Ex1fontStyle), System.Drawing.Brushes.Black, Ex1RECTANGLE, Ex1stringFormat)

    End Sub


End Class
