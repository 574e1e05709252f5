<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit builds a new instance for each test, so every test starts with its own freshly shown form,
''' and Dispose releases it afterwards.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New stdid.Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Fills every field the Add button needs, with fixed values except the name and photo, then
    ''' clicks Add; leaving the photo as Nothing gives a student with no picture.
    ''' </summary>
    Private Sub AddStudent(name As String, Optional photo As Image = Nothing)
        form.txtName.Text = name
        form.txtStandard.Text = "5"
        form.txtClass.Text = "12"
        form.txtAadharNumber.Text = "123456789012"
        form.PictureBox1.Image = photo
        form.btnAddStudent.PerformClick()
    End Sub

    ' Clicks Print ID Card with a preview controller, so that the pages are drawn to images, not sent to the printer.
    Private Function PrintPages(ByRef margin As Rectangle) As Bitmap()
        Dim controller As New PreviewPrintController()
        Dim bounds As Rectangle
        ' The handler records the margin bounds of the page being drawn, and the last page drawn
        ' leaves its value in bounds; the tests place the cards from it.
        AddHandler form.PrintDocument1.PrintPage, Sub(s, e) bounds = e.MarginBounds
        form.PrintDocument1.PrintController = controller
        form.btnPrint.PerformClick()
        margin = bounds
        ' Each preview page becomes its own Bitmap, so GetPixel can read it; the array holds one
        ' entry per printed page.
        Return Array.ConvertAll(controller.GetPreviewPageInfo(), Function(info) New Bitmap(info.Image))
    End Function

    ''' <summary>
    ''' Scans the rectangle column by column and stops at the first pixel darker than half
    ''' brightness; a 1 by 1 rectangle checks one pixel, and every pixel must lie inside the page.
    ''' </summary>
    Private Shared Function HasInk(page As Bitmap, left As Integer, top As Integer, width As Integer, height As Integer) As Boolean
        For x = left To left + width - 1
            For y = top To top + height - 1
                If page.GetPixel(x, y).GetBrightness() < 0.5 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub StartOpensTheMainFormAndKeepsRunning()
        ' If the program exits within five seconds, its error output becomes the failure message;
        ' if it is still running, it is killed.
        Dim start As New ProcessStartInfo("mono", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stdid.exe")) With {
            .UseShellExecute = False, .RedirectStandardError = True}
        Using program = Process.Start(start)
            If program.WaitForExit(5000) Then Assert.Fail(program.StandardError.ReadToEnd())
            program.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub AddPutsEachStudentInTheGridAndClearsTheFields()
        Dim photo As New Bitmap(4, 4)
        AddStudent("Asha")
        AddStudent("Ravi", photo)

        Assert.Equal(2, form.dgvStudents.Rows.Count)
        Assert.Equal("Asha", form.dgvStudents.Rows(0).Cells("Name").Value)
        Assert.Equal("Ravi", form.dgvStudents.Rows(1).Cells("Name").Value)
        ' Same, not Equal: the grid must hold the very image object that was set on the picture
        ' box.
        Assert.Same(photo, form.dgvStudents.Rows(1).Cells("Photo").Value)
        Assert.Equal("", form.txtName.Text)
        Assert.Equal("", form.txtAadharNumber.Text)
        Assert.Null(form.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub PrintDrawsACardWithTheDetailsOfEachStudentAndThePhotoOnlyWhereGiven()
        Dim photo As New Bitmap(50, 50)
        Using g = Graphics.FromImage(photo)
            g.Clear(Color.Red)
        End Using
        AddStudent("Asha")
        AddStudent("Ravi", photo)

        Dim margin As Rectangle
        Dim page = Assert.Single(PrintPages(margin))
        ' Cards are a third of the margin width; with a margin 600 wide, each card is 200 wide and
        ' card 1 starts at Left + 200.
        Dim width = CInt(margin.Width / 3)
        For card = 0 To 2
            Dim left = margin.Left + card * width, top = margin.Top
            Dim drawn = card < 2
            Assert.Equal(drawn, HasInk(page, left + width \ 2, top, 1, 1))
            For line = 0 To 4
                ' Five 60 by 8 bands, 20 apart and starting 12 below the card top, must have ink
                ' only on the two student cards.
                Assert.Equal(drawn, HasInk(page, left + 10, top + 12 + line * 20, 60, 8))
            Next
            ' The pixel 35 in from the right edge and 35 down from the top is red only on Ravi's
            ' card, the one given a photo.
            Assert.Equal(card = 1, page.GetPixel(left + width - 35, top + 35).ToArgb() = Color.Red.ToArgb())
        Next
    End Sub

    <Fact>
    Public Sub PrintPreviewShowsThePageInTheDialog()
        AddStudent("Asha")
        Dim pagesDrawn = 0, shown = False
        AddHandler form.PrintDocument1.PrintPage, Sub(s, e) pagesDrawn += 1
        ' The preview keeps the click from returning, so the tick records whether the dialog is
        ' visible and then closes it.
        Dim closer As New Timer() With {.Interval = 500}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    shown = form.PrintPreviewDialog1.Visible
                                    form.PrintPreviewDialog1.Close()
                                End Sub
        closer.Start()
        form.ButtonPrintPreview.PerformClick()
        Assert.True(shown)
        Assert.Same(form.PrintDocument1, form.PrintPreviewDialog1.Document)
        Assert.Equal(1, pagesDrawn)
    End Sub

    <Fact>
    Public Sub PrintGivesABlankPageForNoStudentsAndTwelveCardsAPage()
        Dim margin As Rectangle
        Dim blank = Assert.Single(PrintPages(margin))
        Assert.False(HasInk(blank, 0, 0, blank.Width, blank.Height))

        For i = 1 To 13
            AddStudent("Student " & i)
        Next
        Dim pages = PrintPages(margin)
        Assert.Equal(2, pages.Length)
        Dim page = pages(0)
        ' A page holds 3 columns by 4 rows; with a 600 by 800 margin, the twelfth card sits at
        ' Left + 400, Top + 600.
        Dim width = CInt(margin.Width / 3), height = CInt(margin.Height / 4)
        Dim lastLeft = margin.Left + 2 * width, lastTop = margin.Top + 3 * height
        Assert.True(HasInk(page, lastLeft + width \ 2, lastTop, 1, 1))
        Assert.True(HasInk(page, lastLeft + 10, lastTop + 12, 60, 8))
        ' No ink below the bottom margin, so the twelve cards fit within the margins.
        Assert.False(HasInk(page, margin.Left, margin.Bottom + 2, margin.Width, page.Height - margin.Bottom - 2))
        ' The thirteenth student gets the first card of the second page, and the only one.
        Assert.True(HasInk(pages(1), margin.Left + 10, margin.Top + 12, 60, 8))
        ' The second card's area, inset 10 on each side, stays empty.
        Assert.False(HasInk(pages(1), margin.Left + width + 10, margin.Top, width - 20, height))
    End Sub
End Class
