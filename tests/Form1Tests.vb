Imports Label_Print

Public Class Form1Tests
    ' Top-left corners of the ten labels, from the layout comment in pre1_Click.
    Private Shared ReadOnly Slots As Integer(,) = {{88, 58}, {428, 58}, {88, 276}, {428, 276}, {88, 493},
                                                   {428, 493}, {88, 710}, {428, 710}, {88, 925}, {428, 925}}

    ' Shows the real form, routes both documents to a preview, clicks the button and returns the pages.
    Private Shared Function PrintedPages(buttonName As String, number As String, name As String) As PreviewPageInfo()
        Using form As New Form1()
            form.Show()
            Dim preview As New PreviewPrintController()
            form.PrintDocument1.PrintController = preview
            form.PrintDocument2.PrintController = preview
            form.TextBox1.Text = number
            form.TextBox2.Text = name
            DirectCast(form.Controls(buttonName), Windows.Forms.Button).PerformClick()
            Return preview.GetPreviewPageInfo()
        End Using
    End Function

    ' True when any pixel of the page-unit rectangle (one unit is 1/100 inch) is dark.
    Private Shared Function Inked(info As PreviewPageInfo, x As Integer, y As Integer, width As Integer, height As Integer) As Boolean
        Dim page = DirectCast(info.Image, Bitmap)
        Dim scale As Single = page.Width / info.PhysicalSize.Width
        For px As Integer = CInt(x * scale) To CInt((x + width) * scale)
            For py As Integer = CInt(y * scale) To CInt((y + height) * scale)
                If page.GetPixel(px, py).GetBrightness() < 0.5 Then Return True
            Next
        Next
        Return False
    End Function

    ' The left edge and bottom line of the grid that starts 20 below the label's corner.
    Private Shared Function GridAt(info As PreviewPageInfo, x As Integer, y As Integer) As Boolean
        Return Inked(info, x - 1, y + 80, 2, 20) AndAlso Inked(info, x + 100, y + 159, 20, 2)
    End Function

    ' One case a label button, pre1 to pre10, with its corner from Slots.
    Public Shared ReadOnly Property LabelButtons As IEnumerable(Of Object())
        Get
            Return Enumerable.Range(0, 10).Select(Function(i) New Object() {"pre" & (i + 1), Slots(i, 0), Slots(i, 1)})
        End Get
    End Property

    <Theory>
    <MemberData(NameOf(LabelButtons))>
    Public Sub NamedLabelPrintsOnePageAtItsSlot(buttonName As String, x As Integer, y As Integer)
        Dim pages = PrintedPages(buttonName, "12345", "山田太郎")
        Assert.Single(pages)
        Dim page = pages(0)
        Assert.True(GridAt(page, x, y), "grid missing at its slot")
        Assert.False(GridAt(page, 516 - x, y), "grid printed at the other column")
        Assert.True(Inked(page, x, y, 260, 18), "no text above the grid")
    End Sub

    <Fact>
    Public Sub BlankSheetPrintsAllTenLabelsOnOnePage()
        Dim pages = PrintedPages("Button1", "", "")
        Assert.Single(pages)
        Dim page = pages(0)
        For i As Integer = 0 To 9
            Assert.True(GridAt(page, Slots(i, 0), Slots(i, 1)), "grid missing at label " & (i + 1))
        Next
    End Sub
End Class
