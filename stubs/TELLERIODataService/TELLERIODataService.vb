' Stand-in for the TELLERIOData service, which is not to be had here. Each operation of
' ServiceReference1.IIBSData is computed from the rows of the data file; photo files lie beside it.
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class TELLERIODataService
    Implements IIBSData

    Private ReadOnly folder As String
    Private ReadOnly categories As List(Of StkCateg)
    Private ReadOnly groups As List(Of StkGroup)
    Private ReadOnly colours As List(Of Colour)
    Private ReadOnly taxCodes As List(Of TAXCode)
    Private ReadOnly stocks As List(Of Stock)
    Private ReadOnly photos As List(Of StockPhoto)

    Public Sub New(ByVal dataFile As String)
        Dim data = XDocument.Load(dataFile)
        folder = IO.Path.GetDirectoryName(dataFile)
        categories = Rows(Of StkCateg)(data)
        groups = Rows(Of StkGroup)(data)
        colours = Rows(Of Colour)(data)
        taxCodes = Rows(Of TAXCode)(data)
        stocks = Rows(Of Stock)(data)
        photos = Rows(Of StockPhoto)(data)
    End Sub

    ' One object for each element named as the class; each attribute sets the property of its name.
    Private Shared Function Rows(Of T As New)(ByVal data As XDocument) As List(Of T)
        Dim result As New List(Of T)
        For Each element In data.Root.Elements(GetType(T).Name)
            Dim row As New T
            For Each attribute In element.Attributes()
                Dim member = GetType(T).GetProperty(attribute.Name.LocalName)
                member.SetValue(row, ComponentModel.TypeDescriptor.GetConverter(member.PropertyType).ConvertFromInvariantString(attribute.Value))
            Next
            result.Add(row)
        Next
        Return result
    End Function

    ' SQL LIKE: % stands for any run of characters, _ for one; case is ignored.
    Private Shared Function IsLike(ByVal value As String, ByVal pattern As String) As Boolean
        Dim expression = "^" & Text.RegularExpressions.Regex.Escape(pattern).Replace("%", ".*").Replace("_", ".") & "$"
        Return value IsNot Nothing AndAlso Text.RegularExpressions.Regex.IsMatch(value, expression, Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline)
    End Function

    Private Function Cards(ByVal found As IEnumerable(Of Stock)) As StockCard()
        Return found.Select(Function(s)
                                Dim tax = taxCodes.FirstOrDefault(Function(c) c.TCCODE = s.STKTAXCODE)
                                Dim factor = 1D + If(tax Is Nothing, 0D, tax.TCRATE.GetValueOrDefault()) / 100D
                                Return New StockCard With {
                                    .StockCode = s.STKCODE, .StockDesc = s.STKDESC, .StockShortDesc = s.STKSHORTDESC,
                                    .CategoryCode = s.STKCATEG, .GroupCode = s.STKGROUP, .ColourCode = s.STKCOLOUR,
                                    .SP1 = CDbl(s.STKSELLING1.GetValueOrDefault()), .SP1TI = CDbl(s.STKSELLING1.GetValueOrDefault() * factor),
                                    .SP2 = CDbl(s.STKSELLING2.GetValueOrDefault()), .SP2TI = CDbl(s.STKSELLING2.GetValueOrDefault() * factor),
                                    .SP3 = CDbl(s.STKSELLING3.GetValueOrDefault()), .SP3TI = CDbl(s.STKSELLING3.GetValueOrDefault() * factor),
                                    .SP4 = CDbl(s.STKSELLING4.GetValueOrDefault()), .SP4TI = CDbl(s.STKSELLING4.GetValueOrDefault() * factor),
                                    .SP5 = CDbl(s.STKSELLING5.GetValueOrDefault()), .SP5TI = CDbl(s.STKSELLING5.GetValueOrDefault() * factor),
                                    .SP6 = CDbl(s.STKSELLING6.GetValueOrDefault()), .SP6TI = CDbl(s.STKSELLING6.GetValueOrDefault() * factor)}
                            End Function).ToArray()
    End Function

    Private Function PhotoFile(ByVal code As String) As String
        Dim photo = photos.FirstOrDefault(Function(p) p.SPSTKCODE = code)
        Return If(photo Is Nothing, Nothing, IO.Path.Combine(folder, photo.SPPHOTONAME))
    End Function

    Public Function GetCategories() As StkCateg() Implements IIBSData.GetCategories
        Return categories.ToArray()
    End Function

    Public Function GetGroups() As StkGroup() Implements IIBSData.GetGroups
        Return groups.ToArray()
    End Function

    Public Function GetColours() As Colour() Implements IIBSData.GetColours
        Return colours.ToArray()
    End Function

    Public Function GetStocksByCategory(ByVal Code As String) As Stock() Implements IIBSData.GetStocksByCategory
        Return stocks.Where(Function(s) s.STKCATEG = Code).ToArray()
    End Function

    Public Function GetStocksByGroup(ByVal Code As String) As Stock() Implements IIBSData.GetStocksByGroup
        Return stocks.Where(Function(s) s.STKGROUP = Code).ToArray()
    End Function

    Public Function GetStocks(ByVal StockCodeLike As String) As StockCard() Implements IIBSData.GetStocks
        Return Cards(stocks.Where(Function(s) IsLike(s.STKCODE, StockCodeLike)))
    End Function

    Public Function GetStocksByDescription(ByVal DescriptionLike As String) As StockCard() Implements IIBSData.GetStocksByDescription
        Return Cards(stocks.Where(Function(s) IsLike(s.STKDESC, DescriptionLike)))
    End Function

    Public Function GetStockPhoto(ByVal Code As String) As Byte() Implements IIBSData.GetStockPhoto
        Dim file = PhotoFile(Code)
        Return If(file Is Nothing, Nothing, IO.File.ReadAllBytes(file))
    End Function

    Public Function GetStockPhotoThumbnail(ByVal Code As String, ByVal thumbWidth As Integer, ByVal thumbHeight As Integer) As Byte() Implements IIBSData.GetStockPhotoThumbnail
        Dim file = PhotoFile(Code)
        If file Is Nothing Then Return Nothing
        Using original = Image.FromFile(file), thumbnail As New Bitmap(original, thumbWidth, thumbHeight), stream As New IO.MemoryStream()
            thumbnail.Save(stream, Imaging.ImageFormat.Png)
            Return stream.ToArray()
        End Using
    End Function

End Class
