' The form's two buttons, clicked on a real Form1 against the stand-in.
<Collection("service")>
Public Class Form1Tests

    ''' <summary>
    ''' Show comes first because PerformClick raises Click only when the button can be selected,
    ''' which needs a visible form. Find searches nested containers, and (0) throws if the name is
    ''' missing. The caller must dispose the returned form.
    ''' </summary>
    Private Shared Function Click(ByVal buttonName As String) As Form1
        Dim form As New Form1()
        form.Show()
        CType(form.Controls.Find(buttonName, True)(0), Button).PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub Button1ListsTheCategories()
        Using form = Click("Button1")
            Dim grid = CType(form.Controls.Find("DataGridView1", True)(0), DataGridView)
            ' Cells are looked up by column name, so the grid must have columns named SCCODE and
            ' SCDESC.
            Dim shown = grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("SCCODE").Value & "=" & r.Cells("SCDESC").Value)
            Assert.Equal({"AC=Accessories", "CB=Cables", "PW=Power supplies"}, shown)
        End Using
    End Sub

    <Fact>
    Public Sub GetPhotoShowsAnEightyByEightyThumbnail()
        Using form = Click("btnGetPhoto")
            Dim picture = CType(form.Controls.Find("PictureBox1", True)(0), PictureBox)
            ' The size is checked on the image the box holds.
            Assert.Equal(New Size(80, 80), picture.Image.Size)
        End Using
    End Sub

End Class
