''' <summary>
''' A calculator form whose button handlers each read numbers from text boxes, compute one result
''' and write it back as text. It covers integer and real arithmetic on two operands, a linear
''' equation, the sum from 1 to N, a quadratic equation, and a circle's perimeter and area. Text is
''' converted to Integer or Double implicitly, so empty or non-numeric input throws, and each
''' handler's Catch turns that into an information box asking for the values. The class-level fields
''' are shared scratch values, but every handler reloads its inputs first, so the buttons can be
''' clicked in any order.
''' </summary>
Public Class Form_CTTH
    ''' <summary>
    ''' These are Integer, so text converted into them is rounded to a whole number: "2.6" typed in
    ''' the first pair becomes 3.
    ''' </summary>
    Dim i3, a1, a2, b1, b2, kq3, tong1, hieu1, tich1, n As Integer
    Dim a5, b5, c5, kq5, r, chuvi, dientich, thuong1, kq2 As Double
    Dim a4, b4, tong4, hieu4, tich4, thuong4 As Double
    Dim delta, x1, x2, pi As Double

    Private Sub Button_dientich_Click(sender As Object, e As EventArgs) Handles Button_dientich.Click
        Try
            ' r is Double, so a fractional radius is kept; for r = 2 the area is about 12.566.
            r = TextBox_nhapr6.Text
            pi = 3.141592654
            dientich = pi * r ^ 2
            ' The Double is turned into text using the current culture's number format, the same
            ' culture used when parsing the input.
            TextBox_dientich.Text = dientich
        Catch
            MessageBox.Show("Nhập bán kính R rồi thực hiện phép toán.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Button_chuvi_Click(sender As Object, e As EventArgs) Handles Button_chuvi.Click
        Try
            r = TextBox_nhapr6.Text
            pi = 3.141592654
            ' For r = 1 this gives about 6.283.
            chuvi = (2 * pi) * r
            TextBox_chuvi.Text = chuvi
        Catch
            MessageBox.Show("Nhập bán kính R rồi thực hiện phép toán.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Button_hieu4_Click(sender As Object, e As EventArgs) Handles Button_hieu4.Click
        Try
            a4 = TextBox_nhapa4.Text
            b4 = TextBox_nhapb4.Text
            hieu4 = a4 - b4
            TextBox_kq4.Text = hieu4
        Catch a As Exception
            MessageBox.Show("Nhập hệ số a và b rồi thực hiện phép toán.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Button_tich4_Click(sender As Object, e As EventArgs) Handles Button_tich4.Click
        Try
            a4 = TextBox_nhapa4.Text
            b4 = TextBox_nhapb4.Text
            tich4 = a4 * b4
            TextBox_kq4.Text = tich4
        Catch a As Exception
            MessageBox.Show("Nhập hệ số a và b rồi thực hiện phép toán.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Button_kq5_Click(sender As Object, e As EventArgs) Handles Button_kq5.Click
        Try
            a5 = TextBox_nhapa5.Text
            b5 = TextBox_nhapb5.Text
            c5 = TextBox_nhapc5.Text
            ' Worked case: a = 1, b = -3, c = 2 gives delta = 1, so x1 = 2 and x2 = 1.
            delta = b5 * b5 - 4 * a5 * c5
            ' A zero a would divide by zero in the root formulas, so that case is reported as not
            ' being a quadratic equation instead.
            If a5 <> 0 Then
                If delta > 0 Then
                    x1 = (-b5 + delta ^ 0.5) / (2 * a5)
                    x2 = (-b5 - delta ^ 0.5) / (2 * a5)
                    TextBox_kq5.Text = "x1 = " & x1 & ",  " & "x2 = " & x2
                ElseIf delta = 0 Then
                    kq5 = (-b5) / (2 * a5)
                    TextBox_kq5.Text = "x1 = x2 =  " & kq5
                Else
                    TextBox_kq5.Text = "vô nghiệm"
                End If
            Else
                TextBox_kq5.Text = "đây không phải pt bậc 2"
            End If
        Catch
            MessageBox.Show("Nhập hệ số a , b ,c rồi thực hiện phép toán.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Button_thuong4_Click(sender As Object, e As EventArgs) Handles Button_thuong4.Click
        Try
            a4 = TextBox_nhapa4.Text
            b4 = TextBox_nhapb4.Text
            ' Double division by zero does not throw but yields Infinity or NaN, so without this
            ' check a zero divisor would display that value instead of "error".
            If b4 = 0 Then
                TextBox_kq4.Text = "error"
            Else
                thuong4 = a4 / b4
                TextBox_kq4.Text = thuong4
            End If
        Catch
            MessageBox.Show("Nhập hệ số a và b rồi thực hiện phép toán.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Button_tong4_Click(sender As Object, e As EventArgs) Handles Button_tong4.Click
        Try
            a4 = TextBox_nhapa4.Text
            b4 = TextBox_nhapb4.Text
            ' These are Doubles, so fractions are kept: 2.5 and 1.2 give 3.7.
            tong4 = a4 + b4
            TextBox_kq4.Text = tong4
        Catch a As Exception
            MessageBox.Show("Nhập hệ số a và b rồi thực hiện phép toán.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Button_kq3_Click(sender As Object, e As EventArgs) Handles Button_kq3.Click
        Try
            ' With n = 4, the loop adds 1, 2, 3 and 4 and shows 10. The test comes after the body,
            ' so at least one term is always added. A sum beyond the Integer range raises an
            ' overflow that lands in the Catch below.
            n = TextBox_nhapn3.Text
            i3 = 0 : kq3 = 0
            Do
                i3 = i3 + 1
                kq3 = kq3 + i3
            Loop While i3 <= n - 1
            TextBox_kq3.Text = kq3
        Catch a As Exception
            MessageBox.Show("Nhập hệ số N rồi thực hiện phép toán.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Button_thuong1_Click(sender As Object, e As EventArgs) Handles Button_thuong1.Click
        Try
            a1 = TextBox_nhapa1.Text
            b1 = TextBox_nhapb1.Text
            ' a1 and b1 are Integer, but / yields a Double, so 7 and 2 give 3.5. Division by zero
            ' would not throw here either, so the explicit check is what produces "error".
            If b1 = 0 Then
                TextBox_kq1.Text = "error"
            Else
                thuong1 = a1 / b1
                TextBox_kq1.Text = thuong1
            End If
        Catch a As Exception
            MessageBox.Show("Nhập hệ số a và b rồi thực hiện phép toán.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Button_kq2_Click(sender As Object, e As EventArgs) Handles Button_kq2.Click
        Try
            a2 = TextBox_nhapa2.Text
            b2 = TextBox_nhapb2.Text
            ' This solves a·x + b = 0 as x = -b/a, so a = 2 and b = 3 give -1.5. A zero a has no
            ' single solution, so "error" is shown.
            If a2 = 0 Then
                TextBox_kq2.Text = "error"
            Else
                kq2 = (0 - b2) / a2
                TextBox_kq2.Text = kq2
            End If
        Catch a As Exception
            MessageBox.Show("Nhập hệ số a và b rồi thực hiện phép toán.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Button_tich1_Click(sender As Object, e As EventArgs) Handles Button_tich1.Click
        Try
            a1 = TextBox_nhapa1.Text
            b1 = TextBox_nhapb1.Text
            ' This is an Integer product; a result outside the Integer range throws an
            ' OverflowException, which the same Catch handles with the input message.
            tich1 = a1 * b1
            TextBox_kq1.Text = tich1
        Catch a As Exception
            MessageBox.Show("Nhập hệ số a và b rồi thực hiện phép toán.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Button_hieu1_Click(sender As Object, e As EventArgs) Handles Button_hieu1.Click
        Try
            a1 = TextBox_nhapa1.Text
            b1 = TextBox_nhapb1.Text
            hieu1 = a1 - b1
            TextBox_kq1.Text = hieu1
        Catch a As Exception
            MessageBox.Show("Nhập hệ số a và b rồi thực hiện phép toán.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Button_tong1_Click(sender As Object, e As EventArgs) Handles Button_tong1.Click
        Try
            a1 = TextBox_nhapa1.Text
            b1 = TextBox_nhapb1.Text
            ' This is Integer addition, so inputs 2.6 and 1 become 3 and 1 and the result is 4.
            tong1 = a1 + b1
            TextBox_kq1.Text = tong1
        Catch a As Exception
            MessageBox.Show("Nhập hệ số a và b rồi thực hiện phép toán.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The parameters shadow the class fields of the same names, and the r passed in is replaced by
    ''' the text box value. The results are stored in Integer, so r = 1 displays 6 and 3 rather than
    ''' 6.283 and 3.14.
    ''' </summary>
    Private Sub phan6(r As Integer, ByRef chuvi As Integer, ByRef dientich As Integer)
        r = TextBox_nhapr6.Text
        pi = 3.141592654
        chuvi = (2 * pi) * r
        dientich = pi * r ^ 2
        TextBox_chuvi.Text = chuvi
        TextBox_dientich.Text = dientich
    End Sub
End Class
