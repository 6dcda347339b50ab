' Stand-in for the maker's sstBarCodes library (clsBarCodes.ShowDesigner): shows the Code 128
' barcode of a text, drawn by the ZXing.Net package, and returns its image.
Imports System.Drawing
Imports System.Windows.Forms

Namespace sstBarCodes

    Public Class clsBarCodes
        ''' <summary>The barcode image, set when the designer closes with OK.</summary>
        Public Property BarcodeImage As Image

        ''' <summary>
        ''' Modal dialog "frmBarcodeDesigner" (Text "Barcode Designer") showing the barcode of
        ''' BarcodeText in PictureBox "picBarcode", with OK and Cancel. A blank text gives Cancel;
        ''' a text Code 128 cannot encode shows a message and gives Cancel.
        ''' </summary>
        Public Function ShowDesigner(BarcodeText As String) As DialogResult
            If String.IsNullOrWhiteSpace(BarcodeText) Then Return DialogResult.Cancel
            Dim writer As New ZXing.BarcodeWriter With {.Format = ZXing.BarcodeFormat.CODE_128,
                .Options = New ZXing.Common.EncodingOptions With {.Width = 300, .Height = 100}}
            Dim bmp As Bitmap
            Try
                bmp = writer.Write(BarcodeText)
            Catch ex As ArgumentException
                MessageBox.Show(ex.Message, "Barcode Designer", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return DialogResult.Cancel
            End Try
            Using dlg As New MakerDialog("frmBarcodeDesigner", "Barcode Designer")
                dlg.AddFill(New PictureBox With {.Name = "picBarcode", .Image = bmp, .SizeMode = PictureBoxSizeMode.CenterImage})
                dlg.Size = New Size(360, 200)
                If dlg.ShowDialog() <> DialogResult.OK Then Return DialogResult.Cancel
            End Using
            BarcodeImage = bmp
            Return DialogResult.OK
        End Function
    End Class

End Namespace
