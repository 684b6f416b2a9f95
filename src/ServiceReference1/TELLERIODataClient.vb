' Defines the colour record exchanged with a remote data service and a client proxy that forwards
' stock, category, group, photo and colour queries to it. IIBSData declares each remote operation
' with its request and reply action. TELLERIODataClient inherits ClientBase typed on that
' interface, and each of its methods passes its arguments unchanged to MyBase.Channel and returns
' the reply as received. Colour objects come back as elements of the GetColours result, and their
' setters raise PropertyChanged only when the stored value changes. Elements that the contract
' does not declare are kept in ExtensionData, so sending a received object back does not drop
' them.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace ServiceReference1
    
    ''' <summary>
    ''' The contract name and namespace must match the service side exactly, or the serializer will
    ''' not map incoming colour elements onto this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Colour", [Namespace]:="http://schemas.datacontract.org/2004/07/TELLERIODataDAL"),  _
     System.SerializableAttribute()>  _
    Public Class Colour
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The field is excluded from the Serializable formatter path; the data contract serializer
        ''' reaches it through IExtensibleDataObject instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a stream written without this field still deserialize through the
        ''' Serializable formatter, leaving the field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CDESCField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CFILTERSField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private XXXDUMMYField As System.Nullable(Of Char)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StocksField() As ServiceReference1.Stock
        
        ''' <summary>
        ''' Holds members received from the service that this class does not declare, so they
        ''' survive a later send of the same object.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CCODE() As String
            Get
                Return Me.CCODEField
            End Get
            Set
                ' Strings are compared by reference, so assigning an equal text held in a
                ' different instance still counts as a change and raises the event. Assigning the
                ' same instance, or Nothing over Nothing, is skipped.
                If (Object.ReferenceEquals(Me.CCODEField, value) <> true) Then
                    Me.CCODEField = value
                    Me.RaisePropertyChanged("CCODE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CDESC() As String
            Get
                Return Me.CDESCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CDESCField, value) <> true) Then
                    Me.CDESCField = value
                    Me.RaisePropertyChanged("CDESC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CFILTERS() As System.Nullable(Of Integer)
            Get
                Return Me.CFILTERSField
            End Get
            Set
                ' Nullable Equals compares values: Nothing over Nothing, or 5 over 5, raises
                ' nothing. Nothing and 0 differ because HasValue differs.
                If (Me.CFILTERSField.Equals(value) <> true) Then
                    Me.CFILTERSField = value
                    Me.RaisePropertyChanged("CFILTERS")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property XXXDUMMY() As System.Nullable(Of Char)
            Get
                Return Me.XXXDUMMYField
            End Get
            Set
                ' Follows the same value-equality rule as CFILTERS, applied to a nullable Char.
                If (Me.XXXDUMMYField.Equals(value) <> true) Then
                    Me.XXXDUMMYField = value
                    Me.RaisePropertyChanged("XXXDUMMY")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing array is left out of the message instead of being
        ''' written as nil. Order 4 serializes Stocks after the four members that have no Order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property Stocks() As ServiceReference1.Stock()
            Get
                Return Me.StocksField
            End Get
            Set
                ' The array is compared by reference, so editing its elements in place and
                ' assigning the same array again raises no event.
                If (Object.ReferenceEquals(Me.StocksField, value) <> true) Then
                    Me.StocksField = value
                    Me.RaisePropertyChanged("Stocks")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can notify too. RaiseEvent with no subscribers does
        ''' nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Each operation is a blocking round trip through the channel supplied by ClientBase. No
    ''' result is cached or transformed here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class TELLERIODataClient
        Inherits System.ServiceModel.ClientBase(Of ServiceReference1.IIBSData)
        Implements ServiceReference1.IIBSData
        
        ''' <summary>
        ''' Takes the endpoint from configuration whose contract matches the ConfigurationName given
        ''' on IIBSData.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from configuration when more than one is defined for the
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding but overrides its address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without configuration, from an explicit binding and address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        Public Function GetCategories() As ServiceReference1.StkCateg() Implements ServiceReference1.IIBSData.GetCategories
            ' MyBase.Channel supplies the channel used for this call.
            Return MyBase.Channel.GetCategories
        End Function
        
        ''' <summary>
        ''' StockCodeLike is sent unchanged; any pattern matching happens on the service.
        ''' </summary>
        Public Function GetStocks(ByVal StockCodeLike As String) As ServiceReference1.StockCard() Implements ServiceReference1.IIBSData.GetStocks
            Return MyBase.Channel.GetStocks(StockCodeLike)
        End Function
        
        Public Function GetGroups() As ServiceReference1.StkGroup() Implements ServiceReference1.IIBSData.GetGroups
            Return MyBase.Channel.GetGroups
        End Function
        
        ''' <summary>
        ''' Returns the photo as raw bytes exactly as received; nothing here decodes the image.
        ''' </summary>
        Public Function GetStockPhoto(ByVal Code As String) As Byte() Implements ServiceReference1.IIBSData.GetStockPhoto
            Return MyBase.Channel.GetStockPhoto(Code)
        End Function
        
        ''' <summary>
        ''' Width and height are not checked, so zero or negative values reach the service as given.
        ''' </summary>
        Public Function GetStockPhotoThumbnail(ByVal Code As String, ByVal thumbWidth As Integer, ByVal thumbHeight As Integer) As Byte() Implements ServiceReference1.IIBSData.GetStockPhotoThumbnail
            Return MyBase.Channel.GetStockPhotoThumbnail(Code, thumbWidth, thumbHeight)
        End Function
        
        ''' <summary>
        ''' Category and group lookups return Stock arrays, while the code and description searches
        ''' return StockCard arrays.
        ''' </summary>
        Public Function GetStocksByCategory(ByVal Code As String) As ServiceReference1.Stock() Implements ServiceReference1.IIBSData.GetStocksByCategory
            Return MyBase.Channel.GetStocksByCategory(Code)
        End Function
        
        Public Function GetStocksByGroup(ByVal Code As String) As ServiceReference1.Stock() Implements ServiceReference1.IIBSData.GetStocksByGroup
            Return MyBase.Channel.GetStocksByGroup(Code)
        End Function
        
        Public Function GetStocksByDescription(ByVal DescriptionLike As String) As ServiceReference1.StockCard() Implements ServiceReference1.IIBSData.GetStocksByDescription
            Return MyBase.Channel.GetStocksByDescription(DescriptionLike)
        End Function
        
        Public Function GetColours() As ServiceReference1.Colour() Implements ServiceReference1.IIBSData.GetColours
            Return MyBase.Channel.GetColours
        End Function
    End Class
    
    ''' <summary>
    ''' ConfigurationName ties this contract to the endpoint entries that the client constructors
    ''' read from configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServiceReference1.IIBSData")>  _
    Public Interface IIBSData
        
        ''' <summary>
        ''' Each Action and ReplyAction must equal the service's, or the request is not dispatched
        ''' and the reply is not matched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIBSData/GetCategories", ReplyAction:="http://tempuri.org/IIBSData/GetCategoriesResponse")>  _
        Function GetCategories() As ServiceReference1.StkCateg()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIBSData/GetStocks", ReplyAction:="http://tempuri.org/IIBSData/GetStocksResponse")>  _
        Function GetStocks(ByVal StockCodeLike As String) As ServiceReference1.StockCard()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIBSData/GetGroups", ReplyAction:="http://tempuri.org/IIBSData/GetGroupsResponse")>  _
        Function GetGroups() As ServiceReference1.StkGroup()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIBSData/GetStockPhoto", ReplyAction:="http://tempuri.org/IIBSData/GetStockPhotoResponse")>  _
        Function GetStockPhoto(ByVal Code As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIBSData/GetStockPhotoThumbnail", ReplyAction:="http://tempuri.org/IIBSData/GetStockPhotoThumbnailResponse")>  _
        Function GetStockPhotoThumbnail(ByVal Code As String, ByVal thumbWidth As Integer, ByVal thumbHeight As Integer) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIBSData/GetStocksByCategory", ReplyAction:="http://tempuri.org/IIBSData/GetStocksByCategoryResponse")>  _
        Function GetStocksByCategory(ByVal Code As String) As ServiceReference1.Stock()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIBSData/GetStocksByGroup", ReplyAction:="http://tempuri.org/IIBSData/GetStocksByGroupResponse")>  _
        Function GetStocksByGroup(ByVal Code As String) As ServiceReference1.Stock()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIBSData/GetStocksByDescription", ReplyAction:="http://tempuri.org/IIBSData/GetStocksByDescriptionResponse")>  _
        Function GetStocksByDescription(ByVal DescriptionLike As String) As ServiceReference1.StockCard()
        
        ''' <summary>
        ''' Returns the Colour records defined above. Each one's Stocks member may be Nothing when
        ''' the service omits it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIBSData/GetColours", ReplyAction:="http://tempuri.org/IIBSData/GetColoursResponse")>  _
        Function GetColours() As ServiceReference1.Colour()
    End Interface
End Namespace
