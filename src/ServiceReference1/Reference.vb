' Defines four data contracts whose instances carry records to and from a service through the
' DataContractSerializer. Each class keeps one private backing field per data member and exposes
' it through a property. The setter stores the value and raises PropertyChanged only when the new
' value differs from the stored one, so bound views refresh on real changes only. Each class also
' has an ExtensionData slot that holds elements the class does not recognise, so they can be sent
' back unchanged. The contract name and namespace on each class, together with each member's name
' and Order, fix the XML element names and the sequence the serializer writes and expects.
' StkGroup is the only class that refers to another contract type, holding an array of Stock
' records; no call order is required beyond setting properties before serializing.
Namespace ServiceReference1
    
    ''' <summary>
    ''' The Name and Namespace in DataContractAttribute, not the VB class name, identify this type
    ''' in XML, so renaming the class leaves the wire format alone while changing either attribute
    ''' value stops it from matching the other side. SerializableAttribute also lets field-based
    ''' formatters handle instances, and that is why the fields below carry OptionalField and
    ''' NonSerialized markers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StockPhoto", [Namespace]:="http://schemas.datacontract.org/2004/07/TELLERIODataDAL"),  _
     System.SerializableAttribute()>  _
    Public Class StockPhoto
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this field out of field-based formatters only. The
        ''' DataContractSerializer still fills and writes it through the ExtensionData property, so
        ''' unknown elements survive a receive, modify and send round trip. It stays Nothing until
        ''' the serializer assigns it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a field-based formatter read an older stream that lacks this field,
        ''' leaving it at its default instead of failing. The same marker on every field below
        ''' serves the same purpose.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SPSTKCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SPROWNOField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SPPHOTOField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SPPHOTOVALField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SPPHOTONAMEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SPSTRETCHField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SPSTAMPField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SPUSERIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SPLASTMODIFIEDField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SPWORKSTATIONIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TBLDUMMYField As System.Nullable(Of Char)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DataMember without an Order is written before all ordered members, so SPSTKCODE comes
        ''' first and SPROWNO, at Order 1, comes second.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SPSTKCODE() As String
            Get
                Return Me.SPSTKCODEField
            End Get
            Set
                ' ReferenceEquals compares identity, not text. Assigning a different String
                ' instance with the same characters still stores it and raises PropertyChanged,
                ' while assigning the very same instance, or Nothing over Nothing, is skipped.
                If (Object.ReferenceEquals(Me.SPSTKCODEField, value) <> true) Then
                    Me.SPSTKCODEField = value
                    ' The event is raised after the field is assigned, so a handler that reads
                    ' SPSTKCODE sees the new value.
                    Me.RaisePropertyChanged("SPSTKCODE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property SPROWNO() As String
            Get
                Return Me.SPROWNOField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SPROWNOField, value) <> true) Then
                    Me.SPROWNOField = value
                    Me.RaisePropertyChanged("SPROWNO")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property SPPHOTO() As Byte()
            Get
                Return Me.SPPHOTOField
            End Get
            Set
                ' Because arrays are compared by reference, assigning a new array with identical
                ' bytes raises PropertyChanged. Editing the stored array in place and assigning it
                ' back raises nothing, because it is the same instance.
                If (Object.ReferenceEquals(Me.SPPHOTOField, value) <> true) Then
                    Me.SPPHOTOField = value
                    Me.RaisePropertyChanged("SPPHOTO")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property SPPHOTOVAL() As String
            Get
                Return Me.SPPHOTOVALField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SPPHOTOVALField, value) <> true) Then
                    Me.SPPHOTOVALField = value
                    Me.RaisePropertyChanged("SPPHOTOVAL")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property SPPHOTONAME() As String
            Get
                Return Me.SPPHOTONAMEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SPPHOTONAMEField, value) <> true) Then
                    Me.SPPHOTONAMEField = value
                    Me.RaisePropertyChanged("SPPHOTONAME")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property SPSTRETCH() As Integer
            Get
                Return Me.SPSTRETCHField
            End Get
            Set
                ' Integer.Equals compares by value: setting 5 over 5 is skipped, and setting 5
                ' over 0 stores the value and notifies.
                If (Me.SPSTRETCHField.Equals(value) <> true) Then
                    Me.SPSTRETCHField = value
                    Me.RaisePropertyChanged("SPSTRETCH")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property SPSTAMP() As System.Nullable(Of Date)
            Get
                Return Me.SPSTAMPField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and otherwise compares the
                ' Dates. Date equality looks at ticks only, so a value that differs only in Kind,
                ' such as Local versus Utc with the same ticks, counts as no change and the old
                ' Kind is kept.
                If (Me.SPSTAMPField.Equals(value) <> true) Then
                    Me.SPSTAMPField = value
                    Me.RaisePropertyChanged("SPSTAMP")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property SPUSERID() As String
            Get
                Return Me.SPUSERIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SPUSERIDField, value) <> true) Then
                    Me.SPUSERIDField = value
                    Me.RaisePropertyChanged("SPUSERID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property SPLASTMODIFIED() As System.Nullable(Of Date)
            Get
                Return Me.SPLASTMODIFIEDField
            End Get
            Set
                If (Me.SPLASTMODIFIEDField.Equals(value) <> true) Then
                    Me.SPLASTMODIFIEDField = value
                    Me.RaisePropertyChanged("SPLASTMODIFIED")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property SPWORKSTATIONID() As String
            Get
                Return Me.SPWORKSTATIONIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SPWORKSTATIONIDField, value) <> true) Then
                    Me.SPWORKSTATIONIDField = value
                    Me.RaisePropertyChanged("SPWORKSTATIONID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 is the highest in this class, so TBLDUMMY is the last element written and
        ''' expected.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property TBLDUMMY() As System.Nullable(Of Char)
            Get
                Return Me.TBLDUMMYField
            End Get
            Set
                If (Me.TBLDUMMYField.Equals(value) <> true) Then
                    Me.TBLDUMMYField = value
                    Me.RaisePropertyChanged("TBLDUMMY")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Browsable(false) only hides the event from designer property grids. It has no effect on
        ''' subscribing with AddHandler.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so the setters need no null check.
        ''' Handlers run synchronously on the setter's thread. If a handler throws, the exception
        ''' leaves the setter with the new value already stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class follows the same compare, store and notify pattern as StockPhoto, under its own
    ''' contract name in the same XML namespace. It mixes strings, nullable chars, dates and a
    ''' decimal, and ends with a non-nullable Guid.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TAXCode", [Namespace]:="http://schemas.datacontract.org/2004/07/TELLERIODataDAL"),  _
     System.SerializableAttribute()>  _
    Public Class TAXCode
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCPOSCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCDESCField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCLEDGERField As System.Nullable(Of Char)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCACTIVEFROMField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCACTIVETOField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' A nullable Decimal keeps "no rate" (Nothing) apart from a rate of zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCRATEField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCBASEDONField As System.Nullable(Of Char)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCREFUNDABLEField As System.Nullable(Of Char)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCTAXSYSTEMField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCNOMINALACCField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCSALESNOMINALACCField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCPURCHASESNOMINALACCField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private XXXDUMMYField As System.Nullable(Of Char)
        
        ''' <summary>
        ''' This Guid is not nullable, so an absent element leaves the structure's default value
        ''' rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TCUIDField As System.Guid
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' TCCODE and TCPOSCODE both lack an Order, so they are written first, sorted by name:
        ''' TCCODE, then TCPOSCODE, and then TCDESC at Order 2. No member uses Order 1; that gap is
        ''' harmless because only the relative order counts.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TCCODE() As String
            Get
                Return Me.TCCODEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TCCODEField, value) <> true) Then
                    Me.TCCODEField = value
                    Me.RaisePropertyChanged("TCCODE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TCPOSCODE() As String
            Get
                Return Me.TCPOSCODEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TCPOSCODEField, value) <> true) Then
                    Me.TCPOSCODEField = value
                    Me.RaisePropertyChanged("TCPOSCODE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property TCDESC() As String
            Get
                Return Me.TCDESCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TCDESCField, value) <> true) Then
                    Me.TCDESCField = value
                    Me.RaisePropertyChanged("TCDESC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property TCLEDGER() As System.Nullable(Of Char)
            Get
                Return Me.TCLEDGERField
            End Get
            Set
                ' For Nullable(Of Char), going from Nothing to "Y"c raises PropertyChanged and
                ' "Y"c to "Y"c does not. The comparison is case-sensitive, so "y"c over "Y"c also
                ' notifies.
                If (Me.TCLEDGERField.Equals(value) <> true) Then
                    Me.TCLEDGERField = value
                    Me.RaisePropertyChanged("TCLEDGER")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property TCACTIVEFROM() As System.Nullable(Of Date)
            Get
                Return Me.TCACTIVEFROMField
            End Get
            Set
                ' The Nothing-aware comparison means clearing a set date to Nothing is a change
                ' and notifies, while clearing an already empty one does not.
                If (Me.TCACTIVEFROMField.Equals(value) <> true) Then
                    Me.TCACTIVEFROMField = value
                    Me.RaisePropertyChanged("TCACTIVEFROM")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property TCACTIVETO() As System.Nullable(Of Date)
            Get
                Return Me.TCACTIVETOField
            End Get
            Set
                If (Me.TCACTIVETOField.Equals(value) <> true) Then
                    Me.TCACTIVETOField = value
                    Me.RaisePropertyChanged("TCACTIVETO")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property TCRATE() As System.Nullable(Of Decimal)
            Get
                Return Me.TCRATEField
            End Get
            Set
                ' Decimal equality is numeric and ignores scale: setting 1.50D over a stored 1.5D
                ' counts as no change, so the field keeps 1.5D with its original scale and nothing
                ' is raised.
                If (Me.TCRATEField.Equals(value) <> true) Then
                    Me.TCRATEField = value
                    Me.RaisePropertyChanged("TCRATE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property TCBASEDON() As System.Nullable(Of Char)
            Get
                Return Me.TCBASEDONField
            End Get
            Set
                If (Me.TCBASEDONField.Equals(value) <> true) Then
                    Me.TCBASEDONField = value
                    Me.RaisePropertyChanged("TCBASEDON")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property TCREFUNDABLE() As System.Nullable(Of Char)
            Get
                Return Me.TCREFUNDABLEField
            End Get
            Set
                If (Me.TCREFUNDABLEField.Equals(value) <> true) Then
                    Me.TCREFUNDABLEField = value
                    Me.RaisePropertyChanged("TCREFUNDABLE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property TCTAXSYSTEM() As String
            Get
                Return Me.TCTAXSYSTEMField
            End Get
            Set
                ' Like the other string members, this compares references, so text read again from
                ' a fresh message raises PropertyChanged even when it is unchanged.
                If (Object.ReferenceEquals(Me.TCTAXSYSTEMField, value) <> true) Then
                    Me.TCTAXSYSTEMField = value
                    Me.RaisePropertyChanged("TCTAXSYSTEM")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property TCNOMINALACC() As String
            Get
                Return Me.TCNOMINALACCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TCNOMINALACCField, value) <> true) Then
                    Me.TCNOMINALACCField = value
                    Me.RaisePropertyChanged("TCNOMINALACC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Property TCSALESNOMINALACC() As String
            Get
                Return Me.TCSALESNOMINALACCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TCSALESNOMINALACCField, value) <> true) Then
                    Me.TCSALESNOMINALACCField = value
                    Me.RaisePropertyChanged("TCSALESNOMINALACC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public Property TCPURCHASESNOMINALACC() As String
            Get
                Return Me.TCPURCHASESNOMINALACCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TCPURCHASESNOMINALACCField, value) <> true) Then
                    Me.TCPURCHASESNOMINALACCField = value
                    Me.RaisePropertyChanged("TCPURCHASESNOMINALACC")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13 places XXXDUMMY just before TCUID, which at Order 14 is the last element of the
        ''' type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public Property XXXDUMMY() As System.Nullable(Of Char)
            Get
                Return Me.XXXDUMMYField
            End Get
            Set
                If (Me.XXXDUMMYField.Equals(value) <> true) Then
                    Me.XXXDUMMYField = value
                    Me.RaisePropertyChanged("XXXDUMMY")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public Property TCUID() As System.Guid
            Get
                Return Me.TCUIDField
            End Get
            Set
                ' Guid.Equals compares all sixteen bytes, so a separately created Guid with the
                ' same value is treated as unchanged.
                If (Me.TCUIDField.Equals(value) <> true) Then
                    Me.TCUIDField = value
                    Me.RaisePropertyChanged("TCUID")
                End If
            End Set
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the only caller of the PropertyChanged event in this class, so notifications
        ''' fire solely from property setters and never from the serializer filling fields directly.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This contract sits in a different XML namespace from the other three, so an element matches
    ''' it only when both that name and that namespace agree. Its eighteen members are strings and
    ''' non-nullable Doubles.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StockCard", [Namespace]:="http://schemas.datacontract.org/2004/07/WCF_TELLERIOData"),  _
     System.SerializableAttribute()>  _
    Public Class StockCard
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Strings default to Nothing, so a message that omits CategoryCode leaves Nothing here
        ''' rather than an empty string.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CategoryCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ColourCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GroupCodeField As String
        
        ''' <summary>
        ''' Each SP and SPnTI field is a non-nullable Double, so a missing element reads as 0.0 and
        ''' cannot be told apart from an explicit zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SP1Field As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SP1TIField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SP2Field As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SP2TIField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SP3Field As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SP3TIField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SP4Field As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SP4TIField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SP5Field As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SP5TIField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SP6Field As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SP6TIField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StockCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StockDescField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StockShortDescField As String
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No member of this class has an Order, so the elements are sorted by name: CategoryCode,
        ''' ColourCode, GroupCode, SP1, SP1TI, SP2 through SP6TI, StockCode, StockDesc,
        ''' StockShortDesc. Renaming a property changes both its element name and its position.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CategoryCode() As String
            Get
                Return Me.CategoryCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CategoryCodeField, value) <> true) Then
                    Me.CategoryCodeField = value
                    Me.RaisePropertyChanged("CategoryCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ColourCode() As String
            Get
                Return Me.ColourCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ColourCodeField, value) <> true) Then
                    Me.ColourCodeField = value
                    Me.RaisePropertyChanged("ColourCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property GroupCode() As String
            Get
                Return Me.GroupCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GroupCodeField, value) <> true) Then
                    Me.GroupCodeField = value
                    Me.RaisePropertyChanged("GroupCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SP1() As Double
            Get
                Return Me.SP1Field
            End Get
            Set
                ' Double.Equals treats NaN as equal to NaN, so assigning NaN twice notifies once.
                ' It also treats 0.0 and -0.0 as equal, so switching the sign of zero stores
                ' nothing and raises nothing. Values that differ in any bit, such as 0.1 + 0.2
                ' versus 0.3, count as different and notify.
                If (Me.SP1Field.Equals(value) <> true) Then
                    Me.SP1Field = value
                    Me.RaisePropertyChanged("SP1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SP1TI() As Double
            Get
                Return Me.SP1TIField
            End Get
            Set
                If (Me.SP1TIField.Equals(value) <> true) Then
                    Me.SP1TIField = value
                    Me.RaisePropertyChanged("SP1TI")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SP2() As Double
            Get
                Return Me.SP2Field
            End Get
            Set
                If (Me.SP2Field.Equals(value) <> true) Then
                    Me.SP2Field = value
                    Me.RaisePropertyChanged("SP2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SP2TI() As Double
            Get
                Return Me.SP2TIField
            End Get
            Set
                If (Me.SP2TIField.Equals(value) <> true) Then
                    Me.SP2TIField = value
                    Me.RaisePropertyChanged("SP2TI")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SP3() As Double
            Get
                Return Me.SP3Field
            End Get
            Set
                If (Me.SP3Field.Equals(value) <> true) Then
                    Me.SP3Field = value
                    Me.RaisePropertyChanged("SP3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SP3TI() As Double
            Get
                Return Me.SP3TIField
            End Get
            Set
                If (Me.SP3TIField.Equals(value) <> true) Then
                    Me.SP3TIField = value
                    Me.RaisePropertyChanged("SP3TI")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SP4() As Double
            Get
                Return Me.SP4Field
            End Get
            Set
                If (Me.SP4Field.Equals(value) <> true) Then
                    Me.SP4Field = value
                    Me.RaisePropertyChanged("SP4")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SP4TI() As Double
            Get
                Return Me.SP4TIField
            End Get
            Set
                If (Me.SP4TIField.Equals(value) <> true) Then
                    Me.SP4TIField = value
                    Me.RaisePropertyChanged("SP4TI")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SP5() As Double
            Get
                Return Me.SP5Field
            End Get
            Set
                If (Me.SP5Field.Equals(value) <> true) Then
                    Me.SP5Field = value
                    Me.RaisePropertyChanged("SP5")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SP5TI() As Double
            Get
                Return Me.SP5TIField
            End Get
            Set
                If (Me.SP5TIField.Equals(value) <> true) Then
                    Me.SP5TIField = value
                    Me.RaisePropertyChanged("SP5TI")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SP6() As Double
            Get
                Return Me.SP6Field
            End Get
            Set
                If (Me.SP6Field.Equals(value) <> true) Then
                    Me.SP6Field = value
                    Me.RaisePropertyChanged("SP6")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SP6TI() As Double
            Get
                Return Me.SP6TIField
            End Get
            Set
                If (Me.SP6TIField.Equals(value) <> true) Then
                    Me.SP6TIField = value
                    Me.RaisePropertyChanged("SP6TI")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StockCode() As String
            Get
                Return Me.StockCodeField
            End Get
            Set
                ' Stock codes are compared by reference like the other strings, so setting the
                ' same code from a new string instance still raises PropertyChanged for StockCode.
                If (Object.ReferenceEquals(Me.StockCodeField, value) <> true) Then
                    Me.StockCodeField = value
                    Me.RaisePropertyChanged("StockCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StockDesc() As String
            Get
                Return Me.StockDescField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StockDescField, value) <> true) Then
                    Me.StockDescField = value
                    Me.RaisePropertyChanged("StockDesc")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StockShortDesc() As String
            Get
                Return Me.StockShortDescField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StockShortDescField, value) <> true) Then
                    Me.StockShortDescField = value
                    Me.RaisePropertyChanged("StockShortDesc")
                End If
            End Set
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Handlers receive Me as the sender and only the property name, so they must read the
        ''' property again to get the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This group contract carries a code, a description, a nullable integer and a nullable char,
    ''' plus an array of Stock records. It is the only class here whose members include another
    ''' contract type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StkGroup", [Namespace]:="http://schemas.datacontract.org/2004/07/TELLERIODataDAL"),  _
     System.SerializableAttribute()>  _
    Public Class StkGroup
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SGCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SGDESCField As String
        
        ''' <summary>
        ''' A nullable Integer, so an absent or null SGFILTERS stays Nothing instead of becoming 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SGFILTERSField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SGDUMMYField As System.Nullable(Of Char)
        
        ''' <summary>
        ''' The array starts as Nothing and stays Nothing when the element is absent, because the
        ''' data member below does not emit default values.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StocksField() As Stock
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SGCODE() As String
            Get
                Return Me.SGCODEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SGCODEField, value) <> true) Then
                    Me.SGCODEField = value
                    Me.RaisePropertyChanged("SGCODE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SGDESC() As String
            Get
                Return Me.SGDESCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SGDESCField, value) <> true) Then
                    Me.SGDESCField = value
                    Me.RaisePropertyChanged("SGDESC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SGFILTERS() As System.Nullable(Of Integer)
            Get
                Return Me.SGFILTERSField
            End Get
            Set
                If (Me.SGFILTERSField.Equals(value) <> true) Then
                    Me.SGFILTERSField = value
                    Me.RaisePropertyChanged("SGFILTERS")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' SGCODE, SGDESC and SGFILTERS have no Order and are written first in name order, so
        ''' SGDUMMY at Order 3 follows them and Stocks at Order 4 closes the sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property SGDUMMY() As System.Nullable(Of Char)
            Get
                Return Me.SGDUMMYField
            End Get
            Set
                If (Me.SGDUMMYField.Equals(value) <> true) Then
                    Me.SGDUMMYField = value
                    Me.RaisePropertyChanged("SGDUMMY")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue set to false, a Nothing array writes no element at all, and the
        ''' reader then leaves its own field Nothing, so "absent" and "null" look the same. An empty
        ''' array is not the default, so it is written as an empty element and read back as a
        ''' zero-length array.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property Stocks() As Stock()
            Get
                Return Me.StocksField
            End Get
            Set
                ' Assigning a different array instance notifies, but replacing or changing
                ' individual Stock entries inside the existing array does not, so callers who need
                ' a refresh must assign a new array.
                If (Object.ReferenceEquals(Me.StocksField, value) <> true) Then
                    Me.StocksField = value
                    Me.RaisePropertyChanged("Stocks")
                End If
            End Set
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' As in the other classes, this method raises the event on the caller's thread right after
        ''' the field update, with no batching, so assigning several properties fires one
        ''' notification for each changed value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
