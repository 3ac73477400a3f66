Imports WindowsApplication1.My
Imports Xunit

Public Class Form1Tests

    ' The program's own start: MyApplication names its main form.
    Private Class Start
        Inherits MyApplication

        Function CreatedMainForm() As Form1
            ' OnCreateMainForm is the application's own main-form setup, so each test gets the
            ' form exactly as built at program start.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' The form is shown before the click so the button acts as it would in the running program;
    ''' the same form is returned for the checks.
    ''' </summary>
    Private Shared Function Click(form As Form1, k As String, n As String, m As String) As Form1
        form.Show()
        form.txt_nr_of_collectors.Text = k
        form.txt_nr_of_items.Text = n
        form.txt_nr_of_coupons.Text = m
        form.Button1.PerformClick()
        Return form
    End Function

    ' START with the given fields; returns how many message boxes it showed, closing each.
    Private Shared Function MessagesOnClick(k As String, n As String, m As String) As Integer
        Dim shown = 0
        Using form = New Start().CreatedMainForm(), closer As New Timer With {.Interval = 100}
            ' Every 100 ms this closes each open form other than the main one and counts it. It
            ' still fires while a modal box holds the click.
            AddHandler closer.Tick, Sub()
                                        For Each open In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot form).ToList()
                                            shown += 1
                                            open.Close()
                                        Next
                                    End Sub
            closer.Start()
            Click(form, k, n, m)
            ' An empty result box shows the rejected input produced no count.
            Assert.Equal("", form.txt_nr_of_filled_books.Text)
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub StartOpensForm1WithDescriptionAndDefaults()
        Using form = New Start().CreatedMainForm()
            Assert.Contains("Sammelbilder", form.Label1.Text)
            Assert.Equal("1000", form.txt_nr_of_collectors.Text)
            Assert.Equal("42", form.txt_nr_of_items.Text)
            Assert.Equal("172", form.txt_nr_of_coupons.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartFillsAboutHalfTheAlbumsWithTheDefaults()
        Using form = Click(New Start().CreatedMainForm(), "1000", "42", "172")
            Dim q = CInt(form.txt_nr_of_filled_books.Text)
            Assert.InRange(q, 400, 600)
            ' With 1000 collectors, percent is the count divided by 10, e.g. 523 books gives 52.3.
            Assert.Equal(q / 10, CDbl(form.txt_percent_filled.Text))
        End Using
    End Sub

    <Fact>
    Public Sub AlbumIsFullOnlyWhenEveryStickerWasBought()
        Using form = Click(New Start().CreatedMainForm(), "50", "1", "1")
            Assert.Equal("50", form.txt_nr_of_filled_books.Text)
            Assert.Equal("100", form.txt_percent_filled.Text)
        End Using
        ' 41 coupons cannot cover 42 items, so no album fills.
        Using form = Click(New Start().CreatedMainForm(), "50", "42", "41")
            Assert.Equal("0", form.txt_nr_of_filled_books.Text)
            Assert.Equal("0", form.txt_percent_filled.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartAsksForNumbersInsteadOfCrashing()
        ' Each invalid value must bring exactly one message box, not zero and not a crash.
        Assert.Equal(1, MessagesOnClick("", "42", "172"))
        Assert.Equal(1, MessagesOnClick("1000", "0", "172"))
        Assert.Equal(1, MessagesOnClick("0", "42", "172"))
    End Sub
End Class
