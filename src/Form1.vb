''' <summary>
''' Simulates collectors each drawing a set number of random coupons from equally likely items, and
''' shows live how many end up with every item.
''' </summary>
Public Class Form1

    Dim j As Integer
    Dim rn As Integer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim counter As Integer
        Dim filled_books As Integer = 0
        ' m is not range-checked; at zero or less no coupon is drawn and no book fills.
        If Not (IsNumeric(txt_nr_of_collectors.Text) AndAlso IsNumeric(txt_nr_of_items.Text) AndAlso IsNumeric(txt_nr_of_coupons.Text)) _
            OrElse CInt(txt_nr_of_collectors.Text) < 1 OrElse CInt(txt_nr_of_items.Text) < 1 Then
            MsgBox("Bitte für k, n und m Zahlen eingeben, k und n mindestens 1.")
            Exit Sub
        End If
        ' Orange-red marks a running simulation; Refresh repaints at once because the loop holds
        ' the UI thread.
        txt_nr_of_filled_books.BackColor = Color.OrangeRed
        txt_percent_filled.BackColor = Color.OrangeRed
        txt_nr_of_filled_books.Refresh()
        txt_percent_filled.Refresh()
        Dim coupon As Integer
        Dim nr_of_collectors As Integer = CInt(txt_nr_of_collectors.Text)
        Dim nr_of_items As Integer = CInt(txt_nr_of_items.Text)
        Dim nr_of_coupons As Integer = CInt(txt_nr_of_coupons.Text)
        Dim percent_filled As Double
        Do
            ' A fresh array for each collector; slot 0 is never drawn and stays 0.
            Dim items(nr_of_items) As Integer
            For coupon = 1 To nr_of_coupons
                ' Rnd() is below 1, so rn runs from 1 to nr_of_items.
                rn = Int(nr_of_items * Rnd() + 1)
                items(rn) = items(rn) + 1           ' Mit Array
            Next coupon
            Array.Sort(items)
            ' Sorted ascending, slot 0's zero comes first, so any missing item leaves 0 at index
            ' 1: counts 0,2,0,1 sort to 0,0,1,2.
            If items(1) > 0 Then
                filled_books = filled_books + 1                             ' Mit Array
            End If
            counter = counter + 1
            txt_nr_of_filled_books.Text = CStr(filled_books)
            txt_nr_of_filled_books.Refresh()
            ' Divides by all collectors, not just those done so far, so the value climbs to the
            ' final share; 3 of 4 gives 75.
            percent_filled = (filled_books / nr_of_collectors) * 100
            txt_percent_filled.Text = CStr(percent_filled)
            txt_percent_filled.Refresh()
        Loop Until (counter >= nr_of_collectors)
        txt_nr_of_filled_books.BackColor = Color.White
        txt_percent_filled.BackColor = Color.White
    End Sub
End Class
