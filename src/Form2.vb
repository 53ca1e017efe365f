''' <summary>
''' Picks a purchase link from the checked license option, lets the user swap it for a second
''' checkout page, then opens it.
''' </summary>
Public Class Form2
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim strURL As String = ""
        If RadioButton1.Checked Then
            ' Only this option adds NumericUpDown1's value as the quantity; the other two options
            ' have fixed amounts and no quantity.
            strURL = "https://www.paypal.com/xclick/business=orders%40vendor.example&item_name=DWG+to+PDF+.NET+Single+Developer+License&amount=446.36&quantity=" & NumericUpDown1.Value.ToString
        ElseIf RadioButton2.Checked Then
            strURL = "https://www.paypal.com/xclick/business=orders%40vendor.example&item_name=DWG+to+PDF+.NET+Site+Developer+License&amount=2246.36"
        ElseIf RadioButton3.Checked Then
            strURL = "https://www.paypal.com/xclick/business=orders%40vendor.example&item_name=DWG+to+PDF+.NET+Unlimited+Developer+License&amount=4496.36"
        End If

        ' Answering No replaces the link built above, so the second checkout page ignores the
        ' chosen option and the quantity.
        If MsgBox("Buy using PayPal and get a 10% discount! Click the YES button to purchase using PayPal or the NO button to purchase through RegNow.", vbYesNo, "Purchase DWG to PDF .NET") = vbNo Then
            strURL = "https://shopper.mycommerce.com/checkout/product/PRODUCT-ID"
        End If
        Process.Start(strURL)
    End Sub
End Class
