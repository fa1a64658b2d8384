''' <summary>
''' Button1 encodes a fixed '#'-separated string with a fixed key through the COM-creatable class
''' and shows the Base64 result in TextBox1.
''' </summary>
Friend Class TestForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim qrText As String = "5075#15582500000107#20140202213022"
        Dim qrKey As String = "YOUR_KEY"

        Dim encoder As New QrClass_Vb6

        TextBox1.Text = encoder.QrEncDec(qrText, qrKey)

    End Sub

End Class
