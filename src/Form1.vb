''' <summary>
''' Two button handlers each create a service client for the same binding and endpoint, make one
''' call, and show the result: categories in the grid or an 80 by 80 thumbnail in the picture box.
''' On any failure the client is aborted and the exception rethrown.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim client As New ServiceReference1.TELLERIODataClient("WSHttpBinding_IIBSData", "http://services.example:9595/TELLERIOData/TELLERIODataService.svc")
        ' Credentials must be set before the first call opens the channel.
        client.ClientCredentials.Windows.ClientCredential.Domain = "EXAMPLEDOMAIN"
        client.ClientCredentials.Windows.ClientCredential.UserName = "<user>"
        client.ClientCredentials.Windows.ClientCredential.Password = "<password>"

        Try
            DataGridView1.DataSource = client.GetCategories()
            client.Close()
        Catch
            ' Abort rather than Close, since Close on a faulted channel can throw and hide the
            ' original exception.
            client.Abort()
            Throw
        End Try
    End Sub

    Private Sub btnGetPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPhoto.Click
        Dim client As New ServiceReference1.TELLERIODataClient("WSHttpBinding_IIBSData", "http://services.example:9595/TELLERIOData/TELLERIODataService.svc")
        Dim ph As Byte()
        Try
            ph = client.GetStockPhotoThumbnail("ACADP--AC->DC", 80, 80)
            ' An image read from a stream needs that stream for its whole life, so the picture box gets a copy.
            Using dstream As New IO.MemoryStream(ph), photo = Image.FromStream(dstream)
                PictureBox1.Image = New Bitmap(photo)
                dstream.Close()
            End Using
            client.Close()
        Catch
            client.Abort()
            Throw
        End Try

    End Sub
End Class
