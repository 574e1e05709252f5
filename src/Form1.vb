Imports System.Drawing.Printing

Public Class Form1
    Private studentList As New List(Of Student)()
    ' The first student of the page that PrintPage draws next.
    Private nextPrintIndex As Integer = 0

    Private Sub btnAddStudent_Click(sender As Object, e As EventArgs) Handles btnAddStudent.Click
        ' Create a new student object
        Dim newStudent As New Student() With {
            .Name = txtName.Text,
            .Standard = txtStandard.Text,
            .Class = txtClass.Text,
            .Birthdate = dtpBirthdate.Value,
            .AadharNumber = txtAadharNumber.Text,
            .Photo = PictureBox1.Image
        }

        ' Add the student to the list
        studentList.Add(newStudent)

        ' Refresh the DataGridView with the updated student list
        dgvStudents.DataSource = Nothing
        ' List(Of T) raises no change events, so the grid is unbound first and then rebound to
        ' show the new row.
        dgvStudents.DataSource = studentList

        ' Clear the form fields
        txtName.Text = ""
        txtStandard.Text = ""
        txtClass.Text = ""
        txtAadharNumber.Text = ""
        ' The student keeps this Image, so it must not be disposed here.
        PictureBox1.Image = Nothing
    End Sub

    Private Sub btnBrowsePhoto_Click(sender As Object, e As EventArgs) Handles btnBrowsePhoto.Click
        Dim openFileDialog1 As New OpenFileDialog()

        ' Set the filter for allowed file types
        openFileDialog1.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp"

        ' Show the dialog and load the selected image into the PictureBox
        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The file stays locked while this image is in use; a photo picked before it is released.
            Dim earlierPhoto As Image = PictureBox1.Image
            PictureBox1.Image = Image.FromFile(openFileDialog1.FileName)
            earlierPhoto?.Dispose()
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_BeginPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        nextPrintIndex = 0
    End Sub

    ''' <summary>
    ''' Draws up to twelve cards in a 3 by 4 grid, starting after the students of the pages before,
    ''' and asks for another page while students are left.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Set the dimensions of each ID card
        ' CInt rounds the division, so cards can overrun the margin slightly: a 650-wide margin
        ' gives 217 per card and 651 for three.
        Dim cardWidth As Integer = CInt(e.MarginBounds.Width / 3)
        Dim cardHeight As Integer = CInt(e.MarginBounds.Height / 4)

        ' Loop through each student and print the ID card
        Dim currentStudentIndex As Integer = nextPrintIndex
        For row As Integer = 0 To 3
            For col As Integer = 0 To 2
                ' With an empty list nothing is drawn, but a blank page is still printed.
                If currentStudentIndex >= studentList.Count Then
                    Exit Sub ' All students have been printed
                End If

                Dim currentStudent As Student = studentList(currentStudentIndex)

                ' Calculate the position of the ID card on the page
                Dim left As Integer = e.MarginBounds.Left + (col * cardWidth)
                ' Cards fill left to right, then top to bottom, in list order.
                Dim top As Integer = e.MarginBounds.Top + (row * cardHeight)

                ' Draw the ID card border
                e.Graphics.DrawRectangle(Pens.Black, left, top, cardWidth, cardHeight)

                ' Draw the student details on the ID card
                Using cardFont As New Font("Arial", 10)
                    e.Graphics.DrawString("Name: " & currentStudent.Name, cardFont, Brushes.Black, left + 10, top + 10)
                    e.Graphics.DrawString("Standard: " & currentStudent.Standard, cardFont, Brushes.Black, left + 10, top + 30)
                    e.Graphics.DrawString("Class: " & currentStudent.Class, cardFont, Brushes.Black, left + 10, top + 50)
                    e.Graphics.DrawString("Birthdate: " & currentStudent.Birthdate.ToShortDateString(), cardFont, Brushes.Black, left + 10, top + 70)
                    e.Graphics.DrawString("Aadhar Number: " & currentStudent.AadharNumber, cardFont, Brushes.Black, left + 10, top + 90)
                End Using

                ' Draw the student photo on the ID card
                If currentStudent.Photo IsNot Nothing Then
                    ' The 50 by 50 photo sits 10 px in from the card's top and right edges.
                    e.Graphics.DrawImage(currentStudent.Photo, left + cardWidth - 60, top + 10, 50, 50)
                End If

                currentStudentIndex += 1
            Next
        Next
        nextPrintIndex = currentStudentIndex
        e.HasMorePages = currentStudentIndex < studentList.Count
    End Sub

    Private Sub ButtonPrintPreview_Click(sender As Object, e As EventArgs) Handles ButtonPrintPreview.Click
        ' Set the PrintDocument to be previewed
        PrintPreviewDialog1.Document = PrintDocument1

        ' Set the preview dialog as full screen
        PrintPreviewDialog1.WindowState = FormWindowState.Maximized

        ' Show the preview dialog
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' Close the form
        Me.Close()

        ' Exit the application
        End
    End Sub
End Class
