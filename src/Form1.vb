''' <summary>
''' Prints grid labels: one grid with the typed number and name, or ten blank grids in two columns
''' by five rows. Each pre button stores a top-left corner in the fields X and Y and then calls
''' PrintDocument1.Print. That raises PrintDocument1_PrintPage, which draws one grid from those
''' fields and the two text boxes. Button1 prints through PrintDocument2, whose handler works out
''' all ten corners itself with locals. Button2 opens a help page only when a network interface is
''' available.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    'ラベル記名印刷
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The font is made once per page and used by every DrawString below, so it must stay
        ' undisposed until the last row is drawn.
        Dim font As New Font("ＭＳ 明朝", 12, FontStyle.Bold)
        ' The header sits at the corner itself, and the grid starts 20 units lower. Empty text
        ' boxes still print the fixed labels.
        e.Graphics.DrawString("No." & TextBox1.Text & " 氏名 " & TextBox2.Text, font, Brushes.Black, X, Y)

        With e.Graphics
            'N-1
            .DrawLine(Pens.Black, X, Y + 160, X, Y + 20)
            ' The vertical lines at X, X+65, X+130, X+195 and X+260 make four 65-wide columns.
            ' They run from Y+20 to Y+160, which is seven rows of 20.
            .DrawLine(Pens.Black, X + 65, Y + 160, X + 65, Y + 20)
            ' The middle divider stops at Y+155, 5 units short of the grid's bottom line.
            .DrawLine(Pens.Black, X + 130, Y + 155, X + 130, Y + 20)
            .DrawLine(Pens.Black, X + 195, Y + 160, X + 195, Y + 20)
            .DrawLine(Pens.Black, X + 260, Y + 160, X + 260, Y + 20)
            '一段目
            Y = Y + 20
            ' This changes the shared field Y itself, so after a print Y is 160 greater than the
            ' handler set it. Every caller must set X and Y again before each Print.
            .DrawLine(Pens.Black, X + 260, Y, X, Y)
            ' In each row, a slash is drawn 25 units into the first and third columns and a colon
            ' 25 units into the second and fourth. The glyphs sit 2 or 3 units below the row's top
            ' line.
            e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
            e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
            '二段目
            Y = Y + 20
            .DrawLine(Pens.Black, X + 260, Y, X, Y)
            e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
            e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
            '三段目
            Y = Y + 20
            .DrawLine(Pens.Black, X + 260, Y, X, Y)
            e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
            e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
            '四段目
            Y = Y + 20
            .DrawLine(Pens.Black, X + 260, Y, X, Y)
            e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
            e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
            '五段目
            Y = Y + 20
            .DrawLine(Pens.Black, X + 260, Y, X, Y)
            e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
            e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
            '六段目
            Y = Y + 20
            .DrawLine(Pens.Black, X + 260, Y, X, Y)
            e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
            e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
            '七段目
            Y = Y + 20
            .DrawLine(Pens.Black, X + 260, Y, X, Y)
            e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
            e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
            e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
            '八段目
            Y = Y + 20
            ' The eighth horizontal line, at the original Y+160, closes the grid. It has no glyphs
            ' because no row lies below it.
            .DrawLine(Pens.Black, X + 260, Y, X, Y)
        End With
        font.Dispose()
        ' Setting this to False ends the job after this single page.
        e.HasMorePages = False
    End Sub
    ''' <summary>
    ''' X and Y hold the corner for PrintDocument1_PrintPage only. PrintDocument2_PrintPage declares
    ''' its own locals with these names, which hide these fields.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer
    Private Sub pre1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pre1.Click
        ' The corners form two columns, X 88 and 428 (340 apart), and five rows, Y 58, 276, 493,
        ' 710 and 925. For example, pre1 draws the top-left grid and its bottom line lands at Y
        ' 218.
        X = 88
        Y = 58
        ' Print raises PrintPage, which reads X and Y as they are at that moment.
        PrintDocument1.Print()
    End Sub
    Private Sub pre2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pre2.Click
        ' Same row as pre1, in the right column.
        X = 428
        Y = 58
        PrintDocument1.Print()
    End Sub
    Private Sub pre3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pre3.Click
        ' Second row, 218 below the first.
        X = 88
        Y = 276
        PrintDocument1.Print()
    End Sub
    Private Sub pre4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pre4.Click
        X = 428
        Y = 276
        PrintDocument1.Print()
    End Sub
    Private Sub pre5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pre5.Click
        ' Third row, left column.
        X = 88
        Y = 493
        PrintDocument1.Print()
    End Sub

    Private Sub pre6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pre6.Click
        ' Third row, right column.
        X = 428
        Y = 493
        PrintDocument1.Print()
    End Sub

    Private Sub pre7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pre7.Click
        ' Fourth row, left column.
        X = 88
        Y = 710
        PrintDocument1.Print()
    End Sub

    Private Sub pre8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pre8.Click
        ' Fourth row, right column.
        X = 428
        Y = 710
        PrintDocument1.Print()
    End Sub

    Private Sub pre9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pre9.Click
        ' Fifth row, left column.
        X = 88
        Y = 925
        PrintDocument1.Print()
    End Sub

    Private Sub pre10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pre10.Click
        ' Fifth row, right column. Its grid bottom falls at 925+160=1085.
        X = 428
        Y = 925
        PrintDocument1.Print()
    End Sub
    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim font As New Font("ＭＳ 明朝", 12, FontStyle.Bold)
        ' All ten grids go onto the same page in one pass, so the drawing code below runs ten
        ' times with one shared font.
        For j As Integer = 1 To 10
            ' A Dim inside a loop can keep its value into the next pass. Here the Select Case sets
            ' both X and Y for every j from 1 to 10, so no earlier value is used.
            Dim X As Integer
            Dim Y As Integer

            ' Odd j gives the left column and even j the right, with rows every two steps. These
            ' are the same corners the pre buttons use. For example, j=7 gives 88, 710, matching
            ' pre7.
            Select Case j
                Case 1
                    X = 88
                    Y = 58
                Case 2
                    X = 428
                    Y = 58
                Case 3
                    X = 88
                    Y = 276
                Case 4
                    X = 428
                    Y = 276
                Case 5
                    X = 88
                    Y = 493
                Case 6
                    X = 428
                    Y = 493
                Case 7
                    X = 88
                    Y = 710
                Case 8
                    X = 428
                    Y = 710
                Case 9
                    X = 88
                    Y = 925
                Case 10
                    X = 428
                    Y = 925

            End Select
            ' The fixed header has spaces in place of the text box values, so these grids print
            ' without a number or name.
            e.Graphics.DrawString("No.       氏名", font, Brushes.Black, X, Y)

            With e.Graphics
                'N-1
                .DrawLine(Pens.Black, X, Y + 160, X, Y + 20)
                .DrawLine(Pens.Black, X + 65, Y + 160, X + 65, Y + 20)
                .DrawLine(Pens.Black, X + 130, Y + 155, X + 130, Y + 20)
                .DrawLine(Pens.Black, X + 195, Y + 160, X + 195, Y + 20)
                .DrawLine(Pens.Black, X + 260, Y + 160, X + 260, Y + 20)
                '一段目
                Y = Y + 20
                .DrawLine(Pens.Black, X + 260, Y, X, Y)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
                '二段目
                Y = Y + 20
                .DrawLine(Pens.Black, X + 260, Y, X, Y)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
                '三段目
                Y = Y + 20
                .DrawLine(Pens.Black, X + 260, Y, X, Y)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
                '四段目
                Y = Y + 20
                .DrawLine(Pens.Black, X + 260, Y, X, Y)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
                '五段目
                Y = Y + 20
                .DrawLine(Pens.Black, X + 260, Y, X, Y)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
                '六段目
                Y = Y + 20
                .DrawLine(Pens.Black, X + 260, Y, X, Y)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
                '七段目
                Y = Y + 20
                .DrawLine(Pens.Black, X + 260, Y, X, Y)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 25, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 90, Y + 3)
                e.Graphics.DrawString("/", font, Brushes.Black, X + 155, Y + 2)
                e.Graphics.DrawString(":", font, Brushes.Black, X + 220, Y + 3)
                '八段目
                Y = Y + 20
                .DrawLine(Pens.Black, X + 260, Y, X, Y)
            End With
        Next
        ' The font is disposed only after all ten grids are drawn.
        font.Dispose()
        ' All ten grids fit on one page, so no second page is requested.
        e.HasMorePages = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Prints the full sheet of ten blank grids without reading X, Y or the text boxes.
        PrintDocument2.Print()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' GetIsNetworkAvailable is true when any network interface is up. It does not prove the
        ' page is reachable.
        If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
            ' Process.Start passes the address to the shell, which opens it with the default
            ' handler.
            System.Diagnostics.Process.Start("https://manual.example/label-video")
        Else
            ' With no interface up, the user is only asked to connect to the internet, and nothing
            ' is opened.
            MsgBox("インターネットに接続してください。")
        End If

    End Sub

End Class
