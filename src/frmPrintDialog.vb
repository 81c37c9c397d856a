''' <summary>
''' A print dialog that previews one image, with an optional text comment, on a scaled page and then
''' prints it to the chosen printer. The controls (orientation, image position, fit to page, comment
''' position, printer) are loaded from clsSettings on Load, and every change to them re-lays out the
''' preview through InitPreview, which repaints pnlPage. Both pnlPage_Paint and
''' PrintDocument1_PrintPage pass the same option values to PaintPage, so the preview and the
''' printed sheet share one layout routine and differ only in scale and in the dashed margin frame.
''' PageSetupDialog1.PageSettings holds the orientation and margins that both paths read.
''' </summary>
Public Class frmPrintDialog

#Region "Types"

    ''' <summary>
    ''' Where the comment is drawn. It is used only inside this form and is mapped to and from
    ''' enumPrintTextPosition in the Defaults region.
    ''' </summary>
    Private Enum enumTextPosition
        Top = 1
        Bottom = 2
    End Enum

    ''' <summary>
    ''' Where the image is placed inside the margins. It is mapped to and from enumPrintPosition
    ''' when defaults are saved or loaded.
    ''' </summary>
    Private Enum enumImagePosition
        TopLeft = 1
        Center = 2
    End Enum

#End Region

#Region "Member variables"

    ''' <summary>
    ''' The image passed to the constructor. The same object is drawn in the preview and on the
    ''' printed page.
    ''' </summary>
    Private mobjImage As Image
    ''' <summary>
    ''' Stays False until Form Load has filled the printer list. Until then InitPreview returns at
    ''' once, even though the option handlers fired by LoadDefaults call it.
    ''' </summary>
    Private mblnInitialized As Boolean
 
#End Region

    ''' <summary>
    ''' The image reference is only stored here. Layout and drawing wait for Load and Paint.
    ''' </summary>
    Public Sub New(ByVal objImage As Image)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mobjImage = objImage

    End Sub

#Region "Form"

    ''' <summary>
    ''' The order matters here: saved defaults, then translation, then the printer list, and only
    ''' after that the initialized flag and the explicit layout calls.
    ''' </summary>
    Private Sub frmPrintDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' Setting the option controls here can raise their SelectedChanged handlers. Those
            ' handlers call InitPreview, which ignores them because mblnInitialized is still
            ' False.
            LoadDefaults()

            clsNLS.NLS.Translate(Me)

            For Each strPrinter As String In Printing.PrinterSettings.InstalledPrinters
                cmbPrinter.Items.Add(strPrinter)
            Next

            ' Preselects the printer that PrintDocument1 currently targets. This can raise
            ' cmbPrinter_SelectedIndexChanged, which copies the name into PageSetupDialog1.
            cmbPrinter.SelectedItem = PrintDocument1.PrinterSettings.PrinterName

            mblnInitialized = True

            ' Called explicitly so that the printer-dependent controls and the preview are right
            ' even if no selection event ran after the flag was set.
            InitSelectedPrinter()

            InitPreview()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

#End Region

#Region "Preview"

    ''' <summary>
    ''' Sizes pnlPage to the paper's aspect ratio, as large as fits in pnlPreview with a 10-pixel
    ''' border on each side, centres it, and puts a shadow panel behind it.
    ''' </summary>
    Private Sub InitPreview()

        Try

            If Not mblnInitialized Then Exit Sub

            If Not IsNothing(cmbPrinter.SelectedItem) Then

                ' The 20 pixels are subtracted so that a 10-pixel gap remains on every side of the
                ' page.
                Dim intWidth As Integer = pnlPreview.Width - 20
                Dim intHeight As Integer = pnlPreview.Height - 20

                Dim intPaperWidth As Integer
                Dim intPaperHeight As Integer

                ' PaperSize reports portrait dimensions, so width and height are swapped for
                ' landscape before the aspect ratio is taken.
                If Not PageSetupDialog1.PageSettings.Landscape Then
                    intPaperWidth = PageSetupDialog1.PageSettings.PaperSize.Width
                    intPaperHeight = PageSetupDialog1.PageSettings.PaperSize.Height
                Else
                    intPaperWidth = PageSetupDialog1.PageSettings.PaperSize.Height
                    intPaperHeight = PageSetupDialog1.PageSettings.PaperSize.Width
                End If

                ' The longer paper side is fitted to the available space. Example: a 320x320
                ' preview gives 300x300 available, and paper of 850x1100 gives a page of
                ' CInt(300/1100*850)=232 by 300.
                If intPaperHeight > intPaperWidth Then
                    pnlPage.Width = CInt(intHeight / intPaperHeight * intPaperWidth)
                    pnlPage.Height = intHeight
                Else
                    pnlPage.Width = intWidth
                    pnlPage.Height = CInt(intWidth / intPaperWidth * intPaperHeight)
                End If

                ' Centres the page. Continuing the example, Left = 160-116 = 44 and Top = 160-150
                ' = 10.
                pnlPage.Left = CInt((pnlPreview.Width / 2) - (pnlPage.Width / 2))
                pnlPage.Top = CInt((pnlPreview.Height / 2) - (pnlPage.Height / 2))

                ' The shadow panel has the page's size and is offset 5 pixels down and to the
                ' right.
                pnlPageShadow.Size = pnlPage.Size
                pnlPageShadow.Location = New Point(pnlPage.Location.X + 5, pnlPage.Location.Y + 5)

                ' Forces pnlPage_Paint to run, so that content layout changes (fit, position) show
                ' up even when the page size stays the same.
                pnlPage.Invalidate()

            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' With no printer selected, the settings panel and Save Default button are hidden and Print is
    ''' disabled, and a notice label is shown in their place.
    ''' </summary>
    Private Sub InitSelectedPrinter()
        Try

            If IsNothing(cmbPrinter.SelectedItem) Then
                pnlSettings.Visible = False
                cmdSaveDefault.Visible = False
                cmdPrint.Enabled = False
                lblNoPrinterSelected.Visible = True
            Else
                pnlSettings.Visible = True
                cmdSaveDefault.Visible = True
                cmdPrint.Enabled = True
                lblNoPrinterSelected.Visible = False
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Preview painting. It gathers the current options and delegates to PaintPage with
    ''' blnShowMartgins True, so the margin frame appears only on screen.
    ''' </summary>
    Private Sub pnlPage_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlPage.Paint

        Try

            If Not IsNothing(cmbPrinter.SelectedItem) Then

                Dim intImagePosition As enumImagePosition
                ' The radio pairs are kept mutually exclusive by their handlers, so testing one
                ' member of each pair is enough.
                If optTopLeft.Selected Then
                    intImagePosition = enumImagePosition.TopLeft
                Else
                    intImagePosition = enumImagePosition.Center
                End If

                Dim intTextPosition As enumTextPosition
                If optCommentTop.Selected Then
                    intTextPosition = enumTextPosition.Top
                Else
                    intTextPosition = enumTextPosition.Bottom
                End If

                ' The paper height for the current orientation. PaintPage divides it by the panel
                ' height to get the scale between paper units and preview pixels.
                Dim intPaperHeight As Integer
                If PageSetupDialog1.PageSettings.Landscape Then
                    intPaperHeight = PageSetupDialog1.PageSettings.PaperSize.Width
                Else
                    intPaperHeight = PageSetupDialog1.PageSettings.PaperSize.Height
                End If

                PaintPage(e.Graphics, mobjImage, txtComment.Text, pnlPage.Size, intPaperHeight, PageSetupDialog1.PageSettings.Margins, intImagePosition, chkFitToPage.Selected, intTextPosition, True)

            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Lays out one page on any Graphics. Paper-unit values (margins, image pixels, 14-point font)
    ''' are divided by dblScale, which is paper height over target height: it is greater than 1 in
    ''' the preview and 1 when printing.
    ''' </summary>
    Private Sub PaintPage(ByVal objGraphics As Graphics, _
                          ByVal objImage As Image, _
                          ByVal strComment As String, _
                          ByVal objPageSize As Size, _
                          ByVal intPaperHeight As Integer, _
                          ByVal objPaperMargins As Printing.Margins, _
                          ByVal intImagePosition As enumImagePosition, _
                          ByVal blnFitToPage As Boolean, _
                          ByVal intCommentPosition As enumTextPosition, _
                          ByVal blnShowMartgins As Boolean)

        Dim objFont As Font

        Try

            ' Example: a paper height of 1100 drawn into a 300-pixel panel gives a dblScale of
            ' about 3.67. A 100-unit margin then becomes CInt(100/3.67) = 27 pixels.
            Dim dblScale As Double = intPaperHeight / objPageSize.Height

            Dim intPageX As Integer = CInt(objPaperMargins.Left / dblScale)
            Dim intPageY As Integer = CInt(objPaperMargins.Top / dblScale)

            ' intPageX, intPageY, intPageWidth and intPageHeight describe the printable area
            ' inside the margins, in target units.
            Dim intPageWidth As Integer = objPageSize.Width - CInt(objPaperMargins.Right / dblScale) - intPageX
            Dim intPageHeight As Integer = objPageSize.Height - CInt(objPaperMargins.Bottom / dblScale) - intPageY

            ' The font shrinks by the same scale so that the comment keeps its proportion to the
            ' page in the preview. It is disposed in Finally.
            objFont = New Font("Arial", CSng(14 / dblScale))

            ' The height of one line of text. It is used as a blank gap between the comment and
            ' the image.
            Dim intLineHeight As Integer = CInt(objGraphics.MeasureString("a", objFont, New Size(intPageWidth, intPageHeight)).Height)

            Dim intStringHeight As Integer
            ' This stays 0 when the comment is empty or goes at the bottom, so a TopLeft image
            ' then starts right at the top margin.
            If strComment.Length > 0 AndAlso intCommentPosition = enumTextPosition.Top Then
                intStringHeight = CInt(objGraphics.MeasureString(strComment, objFont, New Size(intPageWidth, intPageHeight)).Height)
                intStringHeight = intStringHeight + intLineHeight
            End If

            ' The image's own pixel size, treated as paper units and scaled down like everything
            ' else.
            Dim dblWidth As Double = objImage.Width / dblScale
            Dim dblHeight As Double = objImage.Height / dblScale

            ' Grows the image to the area width, then to the area height, then shrinks it back to
            ' whichever side overflows, keeping the aspect ratio. Example with a 600x800 area and
            ' a 300x200 image: 600x400, then 1200x800, then 600x400, which is the result.
            If blnFitToPage Then
                If dblWidth < intPageWidth Then
                    dblHeight = dblHeight / dblWidth * intPageWidth
                    dblWidth = intPageWidth
                End If
                If dblHeight < intPageHeight Then
                    dblWidth = dblWidth / dblHeight * intPageHeight
                    dblHeight = intPageHeight
                End If
                If dblWidth > intPageWidth Then
                    dblHeight = dblHeight / dblWidth * intPageWidth
                    dblWidth = intPageWidth
                End If
                If dblHeight > intPageHeight Then
                    dblWidth = dblWidth / dblHeight * intPageHeight
                    dblHeight = intPageHeight
                End If
            End If

            Dim intX As Integer
            Dim intY As Integer

            ' TopLeft places the image below a top comment. Center centres it in the whole area,
            ' then pushes it down if it would overlap a top comment or rise above the top margin.
            Select Case intImagePosition
                Case enumImagePosition.TopLeft
                    intX = intPageX
                    intY = intPageY + intStringHeight
                Case enumImagePosition.Center
                    intX = CInt(intPageX + (intPageWidth / 2) - (dblWidth / 2))
                    intY = CInt(intPageY + (intPageHeight / 2) - (dblHeight / 2))
                    If intCommentPosition = enumTextPosition.Top Then
                        If intY < (intPageY + intStringHeight) Then intY = intPageY + intStringHeight
                    Else
                        If intY < intPageY Then intY = intPageY
                    End If
            End Select

            ' The image is drawn before the comment. A top comment wraps inside the full margin
            ' rectangle and is painted over any part of the image beneath it.
            objGraphics.DrawImage(objImage, _
                                  intX, _
                                  intY, _
                                  CInt(dblWidth), _
                                  CInt(dblHeight))

            If strComment.Length > 0 Then
                Select Case intCommentPosition
                    Case enumTextPosition.Top
                        objGraphics.DrawString(strComment, _
                                               objFont, _
                                               Brushes.Black, _
                                               New Rectangle(intPageX, intPageY, intPageWidth, intPageHeight))
                    Case enumTextPosition.Bottom
                        ' A bottom comment starts one blank line below the image and wraps inside
                        ' the space left down to the bottom margin.
                        objGraphics.DrawString(strComment, _
                                               objFont, _
                                               Brushes.Black, _
                                               New Rectangle(intPageX, _
                                                             intY + CInt(dblHeight) + intLineHeight, _
                                                             intPageWidth, _
                                                             intPageY + intPageHeight - (intY + CInt(dblHeight) + intLineHeight)))

                End Select
            End If

            ' The dashed rectangle shows the margins. The print path passes False, so it appears
            ' only in the preview.
            If blnShowMartgins Then
                Using objPen As New Pen(Color.Black)
                    objPen.DashStyle = Drawing2D.DashStyle.Dash
                    objGraphics.DrawRectangle(objPen, _
                                              intPageX, _
                                              intPageY, _
                                              intPageWidth, _
                                              intPageHeight)
                End Using
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        Finally
            ' objFont stays Nothing if an exception is thrown before it is created, hence the
            ' check.
            If Not IsNothing(objFont) Then
                objFont.Dispose()
            End If
        End Try

    End Sub

#End Region

#Region "Settings"

    ''' <summary>
    ''' Opens the standard page setup. On OK, the dialog's orientation and printer are copied back
    ''' into the option buttons and the combo box before the preview is redone.
    ''' </summary>
    Private Sub cmdPrinterSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrinterSettings.Click
        Try

            If PageSetupDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                optNotLandscape.Selected = Not PageSetupDialog1.PageSettings.Landscape
                optLandscape.Selected = PageSetupDialog1.PageSettings.Landscape
                cmbPrinter.SelectedItem = PageSetupDialog1.PrinterSettings.PrinterName
                InitPreview()
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Each radio pair handler sets its partner to the opposite value, keeping exactly one of the
    ''' pair on, and then re-lays out the preview.
    ''' </summary>
    Private Sub optTopLeft_SelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTopLeft.SelectedChanged
        Try

            optCenter.Selected = Not optTopLeft.Selected
            InitPreview()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub optCenter_SelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCenter.SelectedChanged
        Try

            optTopLeft.Selected = Not optCenter.Selected
            InitPreview()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The orientation handlers also write Landscape into PageSetupDialog1.PageSettings, which
    ''' InitPreview and pnlPage_Paint read.
    ''' </summary>
    Private Sub optNotLandscape_SelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optNotLandscape.SelectedChanged
        Try

            optLandscape.Selected = Not optNotLandscape.Selected
            PageSetupDialog1.PageSettings.Landscape = optLandscape.Selected
            InitPreview()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub optLandscape_SelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optLandscape.SelectedChanged
        Try

            optNotLandscape.Selected = Not optLandscape.Selected
            PageSetupDialog1.PageSettings.Landscape = Not optNotLandscape.Selected
            InitPreview()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Fit to page changes only the content, so InitPreview is used for its final Invalidate.
    ''' </summary>
    Private Sub chkFitToPage_SelectedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFitToPage.SelectedChanged
        Try

            InitPreview()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub optCommentTop_SelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCommentTop.SelectedChanged
        Try

            optCommentBottom.Selected = Not optCommentTop.Selected
            InitPreview()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub optCommentBottom_SelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCommentBottom.SelectedChanged
        Try

            optCommentTop.Selected = Not optCommentBottom.Selected
            InitPreview()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Editing the comment does not change the page size, so a repaint is enough.
    ''' </summary>
    Private Sub txtComment_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtComment.TextChanged
        Try

            pnlPage.Invalidate()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Print"

    ''' <summary>
    ''' Refuses to print without a selected printer and shows a translated message from clsNLS.
    ''' Otherwise it prints and closes the dialog.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try

            If IsNothing(cmbPrinter.SelectedItem) Then
                MessageBox.Show(Me, clsNLS.NLS.GetTranslation(194), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                cmbPrinter.Focus()
                Exit Sub
            End If


            PrintDocument1.Print()
            Me.Close()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the same options as the preview. It passes the page bounds as both size and height,
    ''' so dblScale is 1 and margins and image sizes are used directly in printer units.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try

            Dim intImagePosition As enumImagePosition
            If optTopLeft.Selected Then
                intImagePosition = enumImagePosition.TopLeft
            Else
                intImagePosition = enumImagePosition.Center
            End If

            Dim intTextPosition As enumTextPosition
            If optCommentTop.Selected Then
                intTextPosition = enumTextPosition.Top
            Else
                intTextPosition = enumTextPosition.Bottom
            End If

            ' Page bounds and Margins are both in hundredths of an inch, so no conversion is
            ' needed between them.
            PaintPage(e.Graphics, mobjImage, txtComment.Text, e.PageBounds.Size, e.PageBounds.Size.Height, PageSetupDialog1.PageSettings.Margins, intImagePosition, chkFitToPage.Selected, intTextPosition, False)

            ' Everything fits on one sheet, so printing always stops after this page.
            e.HasMorePages = False

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Printer select"

    ''' <summary>
    ''' Copies the chosen printer name into PageSetupDialog1, then refreshes which controls are
    ''' available and the preview.
    ''' </summary>
    Private Sub cmbPrinter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPrinter.SelectedIndexChanged
        Try

            If Not IsNothing(cmbPrinter.SelectedItem) Then
                PageSetupDialog1.PrinterSettings.PrinterName = CType(cmbPrinter.SelectedItem, String)
            End If

            InitSelectedPrinter()

            InitPreview()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Defaults"

    Private Sub cmdSaveDefault_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSaveDefault.Click
        Try

            SaveDefaults()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the controls to the clsSettings enums and margin values, then calls
    ''' clsSettings.SaveSettings.
    ''' </summary>
    Private Sub SaveDefaults()
        Try

            ' ElseIf is used so that a pair with neither option selected leaves the stored value
            ' unchanged.
            If optNotLandscape.Selected Then
                clsSettings.PrintPageAlignment = enumPrintPageAlignment.NotLandscape
            ElseIf optLandscape.Selected Then
                clsSettings.PrintPageAlignment = enumPrintPageAlignment.Landscape

            End If

            If optTopLeft.Selected Then
                clsSettings.PrintPosition = enumPrintPosition.LeftTop
            ElseIf optCenter.Selected Then
                clsSettings.PrintPosition = enumPrintPosition.Center

            End If

            If chkFitToPage.Selected Then
                clsSettings.PrintViewType = enumPrintViewType.FitToPage
            Else
                clsSettings.PrintViewType = enumPrintViewType.Original

            End If

            If optCommentTop.Selected Then
                clsSettings.PrintTextPosition = enumPrintTextPosition.Top
            ElseIf optCommentBottom.Selected Then
                clsSettings.PrintTextPosition = enumPrintTextPosition.Bottom

            End If

            ' The margins come from PageSetupDialog1, the same object that the preview and the
            ' print path read.
            clsSettings.PrintMarginLeft = PageSetupDialog1.PageSettings.Margins.Left
            clsSettings.PrintMarginRight = PageSetupDialog1.PageSettings.Margins.Right
            clsSettings.PrintMarginTop = PageSetupDialog1.PageSettings.Margins.Top
            clsSettings.PrintMarginBottom = PageSetupDialog1.PageSettings.Margins.Bottom

            clsSettings.SaveSettings()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the saved choices into the controls and PageSetupDialog1. It runs from Load before
    ''' the printer list exists.
    ''' </summary>
    Private Sub LoadDefaults()
        Try

            ' Each option is set by comparing against its own enum value. If a stored value
            ' matches neither option of a pair, both stay unselected.
            optNotLandscape.Selected = clsSettings.PrintPageAlignment = enumPrintPageAlignment.NotLandscape
            optLandscape.Selected = clsSettings.PrintPageAlignment = enumPrintPageAlignment.Landscape

            optTopLeft.Selected = clsSettings.PrintPosition = enumPrintPosition.LeftTop
            optCenter.Selected = clsSettings.PrintPosition = enumPrintPosition.Center

            chkFitToPage.Selected = clsSettings.PrintViewType = enumPrintViewType.FitToPage

            optCommentTop.Selected = clsSettings.PrintTextPosition = enumPrintTextPosition.Top
            optCommentBottom.Selected = clsSettings.PrintTextPosition = enumPrintTextPosition.Bottom

            ' Copies the restored orientation into the page settings, because the handlers fired
            ' above do nothing to the layout yet.
            PageSetupDialog1.PageSettings.Landscape = optLandscape.Selected

            PageSetupDialog1.PageSettings.Margins.Left = clsSettings.PrintMarginLeft
            PageSetupDialog1.PageSettings.Margins.Right = clsSettings.PrintMarginRight
            PageSetupDialog1.PageSettings.Margins.Top = clsSettings.PrintMarginTop
            PageSetupDialog1.PageSettings.Margins.Bottom = clsSettings.PrintMarginBottom

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

End Class
