' Holds one Stock record as a data contract: every value sits in a private field and is exposed
' through a property that the data contract serializer reads and writes in the sequence fixed by
' its Order. Each setter stores the incoming value and raises PropertyChanged only when it sees a
' change. Strings, the TAXCodes array and StockPhotos count as changed when the reference differs;
' the Nullable, Char, Date and Integer members count as changed when Equals on the values says so.
' Elements the serializer does not recognize are kept in ExtensionData and written back out. No
' setter validates, trims or derives anything, so every rule on these values must be enforced by
' the code that fills or reads the object.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' The Name and Namespace in this attribute, not the VB class name or VB namespace, set the XML
    ''' element name and namespace the serializer matches. Changing either stops this type matching
    ''' what the other side sends, even if every property stays the same. Because DataContract is
    ''' present, the data contract serializer uses the DataMember properties, while runtime
    ''' formatters that honor Serializable, such as BinaryFormatter, write the private fields
    ''' instead. DebuggerStepThrough makes the debugger step over every accessor in the class.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Stock", [Namespace]:="http://schemas.datacontract.org/2004/07/TELLERIODataDAL"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Public Class Stock
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept out of field-based runtime serialization, so a binary round trip drops whatever
        ''' unknown elements were captured here. Data contract serialization does not use this field
        ''' directly; it reaches it through the ExtensionData property below.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField on this and every later field lets a version-tolerant runtime formatter
        ''' read a stream that lacks the field. The field then keeps its default: Nothing for the
        ''' String, Nullable, array and StockPhoto fields, and 0 for the four plain Integer fields
        ''' (STKPALLETTYPE, STKOUTERTYPE, STKPACKTYPE and StkSyncFlag).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKCODEField As String
        
        ''' <summary>
        ''' Nullable, so a new instance or a message without this element leaves it with no value
        ''' rather than 0. Read HasValue before Value, because Value throws
        ''' InvalidOperationException when the field is empty.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSTATUSField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKFILTERSField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKDESCField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSHORTDESCField As String
        
        ''' <summary>
        ''' STKSIZEL, STKSIZEW, STKSIZEH and STKSIZED are four independent Nullable(Of Integer)
        ''' fields. Nothing ties them together, so any subset may be empty while the others hold
        ''' values.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSIZELField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSIZEWField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSIZEHField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSIZEDField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKTAGField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKCATEGField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKGROUPField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKCOLOURField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKLOCATIONField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKTAXCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKPURCHTAXCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKISSUEBCField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKBCFORMATField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSERIALNOField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSCALEField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKNOMCOGSField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKNOMINCOMEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKNOMASSETField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKNOMWIPField As String
        
        ''' <summary>
        ''' From here most numeric fields are Nullable(Of Decimal). A Decimal keeps its scale, so
        ''' 10.0 and 10.00 are stored differently, yet Decimal.Equals treats them as equal; this
        ''' matters for the setters below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKPHYSQTYField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKPENDINGSALESQTYField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKPENDINGPURCHQTYField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKORDEREDQTYField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKBOOKEDQTYField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKREORDERMINLEVELField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKREORDERQTYField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKREORDERLEADTIMEField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSELLING1Field As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSELLING2Field As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSELLING3Field As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSELLING4Field As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSELLING5Field As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSELLING6Field As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKDEFSPField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKMARKUP1PERField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKMARKUP2PERField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKMARKUP3PERField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKMARKUP4PERField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKMARKUP5PERField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKMARKUP6PERField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Holds a single UTF-16 character or no value, not a String, so a longer text cannot be
        ''' stored here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKMARKUPField As System.Nullable(Of Char)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSAMEASField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSUPPLIERField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSUPSTKCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKIMPORTEDField As System.Nullable(Of Char)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKHSCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSTDCOSTField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKLASTCOSTField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKPREVCOSTField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKAVGCOSTField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKPALLETCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKPALLETDIVISORField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' A plain Integer, unlike the Nullable numeric fields around it, so it cannot express "no
        ''' value". A new instance or a stream without it yields 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKPALLETTYPEField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKOUTERCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKOUTERDIVISORField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKOUTERTYPEField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKPACKCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKUNITQTYField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKPACKTYPEField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKUNITCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKUNITDIVISIBLEField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKSALESUNITLEVELField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKPURCHASESUNITLEVELField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKUNITWEIGHTField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKUNITVOLUMEField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKUNITAREAField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKUNITLENGTHField As System.Nullable(Of Decimal)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKPRINTERCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKUSERIDField As String
        
        ''' <summary>
        ''' The four Nullable(Of Date) fields compare by tick count alone in their setters, so the
        ''' Kind of a Date (Utc, Local or Unspecified) is not part of equality.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKCREATEDField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKLASTMODIFIEDField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKLASTGOODSINField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKLASTGOODSOUTField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKEXTRAFIELDSField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private STKDUMMYField As System.Nullable(Of Char)
        
        ''' <summary>
        ''' A plain Integer like the pallet, outer and pack type fields, so it starts at 0 and can
        ''' never be empty.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StkSyncFlagField As Integer
        
        ''' <summary>
        ''' Stores whatever array reference is assigned. The setter neither copies the array nor
        ''' watches its elements.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TAXCodesField() As TAXCode
        
        ''' <summary>
        ''' Holds one StockPhoto reference, not a collection, whatever the plural property name
        ''' suggests.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StockPhotosField As StockPhoto
        
        ''' <summary>
        ''' Raised only through RaisePropertyChanged, with the name of the property whose setter saw
        ''' a change. Listeners get the name only, not the old or new value, and must read the
        ''' property again. ExtensionData never raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Implements IExtensibleDataObject. On read, the data contract serializer puts elements it
        ''' cannot match to a DataMember into this object; on write, it emits them again. A payload
        ''' carrying members unknown to this class therefore survives a read, modify and write
        ''' cycle. The setter assigns without comparing and without notification.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Neither this member nor STKSTATUS sets Order. The serializer writes unordered members
        ''' first, alphabetically among themselves, then the ordered ones, so the element sequence
        ''' is STKCODE, STKSTATUS, then Order 2 upward. A new member without Order would fall
        ''' alphabetically into that first group and shift the sequence the other side expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property STKCODE() As String
            Get
                ' Getters return the stored field as is. During deserialization the serializer
                ' goes through the setters, but a freshly created instance has no PropertyChanged
                ' subscribers yet, so those calls raise nothing visible.
                Return Me.STKCODEField
            End Get
            Set
                ' Compares references, not contents. A different String instance with the same
                ' text is still stored and still notifies, while the same instance again, or
                ' Nothing over Nothing, does neither. Nothing and an empty string are different
                ' references, so switching between them always notifies.
                If (Object.ReferenceEquals(Me.STKCODEField, value) <> True) Then
                    Me.STKCODEField = value
                    ' The field is assigned before the event is raised, so a handler that reads
                    ' STKCODE inside the callback already sees the new value. If a handler throws,
                    ' the new value stays stored and the exception leaves the setter.
                    Me.RaisePropertyChanged("STKCODE")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is the second of the two unordered members, written right after STKCODE because of
        ''' alphabetical placement.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property STKSTATUS() As System.Nullable(Of Integer)
            Get
                Return Me.STKSTATUSField
            End Get
            Set
                ' Nullable(Of Integer).Equals boxes the incoming value. Two empty values compare
                ' equal, but empty against 0 does not. Setting 0 over Nothing therefore stores 0
                ' and notifies, while setting 5 over 5 does neither.
                If (Me.STKSTATUSField.Equals(value) <> True) Then
                    Me.STKSTATUSField = value
                    Me.RaisePropertyChanged("STKSTATUS")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Explicit Order runs from 2 here to 82 on StockPhotos, one value per member with no gaps.
        ''' The data contract serializer expects incoming elements in this sequence; an element
        ''' arriving out of place is not matched to its property and ends up in ExtensionData
        ''' instead. A new member needs an Order that keeps the sequence the other side uses.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property STKFILTERS() As System.Nullable(Of Integer)
            Get
                Return Me.STKFILTERSField
            End Get
            Set
                ' Same value comparison as STKSTATUS, so reassigning an equal value, or Nothing
                ' over Nothing, is silently ignored.
                If (Me.STKFILTERSField.Equals(value) <> True) Then
                    Me.STKFILTERSField = value
                    Me.RaisePropertyChanged("STKFILTERS")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stores the string exactly as given. No trimming, length check or conversion from Nothing
        ''' to empty happens here, so any limit must be enforced outside this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property STKDESC() As String
            Get
                Return Me.STKDESCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKDESCField, value) <> True) Then
                    Me.STKDESCField = value
                    Me.RaisePropertyChanged("STKDESC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property STKSHORTDESC() As String
            Get
                Return Me.STKSHORTDESCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKSHORTDESCField, value) <> True) Then
                    Me.STKSHORTDESCField = value
                    Me.RaisePropertyChanged("STKSHORTDESC")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Any Integer, including zero or a negative number, is accepted, and nothing is derived
        ''' from the other three size members when this one changes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property STKSIZEL() As System.Nullable(Of Integer)
            Get
                Return Me.STKSIZELField
            End Get
            Set
                If (Me.STKSIZELField.Equals(value) <> True) Then
                    Me.STKSIZELField = value
                    Me.RaisePropertyChanged("STKSIZEL")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property STKSIZEW() As System.Nullable(Of Integer)
            Get
                Return Me.STKSIZEWField
            End Get
            Set
                If (Me.STKSIZEWField.Equals(value) <> True) Then
                    Me.STKSIZEWField = value
                    Me.RaisePropertyChanged("STKSIZEW")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property STKSIZEH() As System.Nullable(Of Integer)
            Get
                Return Me.STKSIZEHField
            End Get
            Set
                If (Me.STKSIZEHField.Equals(value) <> True) Then
                    Me.STKSIZEHField = value
                    Me.RaisePropertyChanged("STKSIZEH")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public Property STKSIZED() As System.Nullable(Of Integer)
            Get
                Return Me.STKSIZEDField
            End Get
            Set
                If (Me.STKSIZEDField.Equals(value) <> True) Then
                    Me.STKSIZEDField = value
                    Me.RaisePropertyChanged("STKSIZED")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The String members from STKTAG through STKLOCATION follow the STKCODE pattern: reference
        ''' comparison, then store and notify. Each one raises only its own name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public Property STKTAG() As String
            Get
                Return Me.STKTAGField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKTAGField, value) <> True) Then
                    Me.STKTAGField = value
                    Me.RaisePropertyChanged("STKTAG")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public Property STKCATEG() As String
            Get
                Return Me.STKCATEGField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKCATEGField, value) <> True) Then
                    Me.STKCATEGField = value
                    Me.RaisePropertyChanged("STKCATEG")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Property STKGROUP() As String
            Get
                Return Me.STKGROUPField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKGROUPField, value) <> True) Then
                    Me.STKGROUPField = value
                    Me.RaisePropertyChanged("STKGROUP")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public Property STKCOLOUR() As String
            Get
                Return Me.STKCOLOURField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKCOLOURField, value) <> True) Then
                    Me.STKCOLOURField = value
                    Me.RaisePropertyChanged("STKCOLOUR")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public Property STKLOCATION() As String
            Get
                Return Me.STKLOCATIONField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKLOCATIONField, value) <> True) Then
                    Me.STKLOCATIONField = value
                    Me.RaisePropertyChanged("STKLOCATION")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Not linked to the TAXCodes array further down. Setting this string leaves TAXCodes
        ''' untouched, and the reverse is also true, so any consistency between them is up to
        ''' whoever fills the object.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public Property STKTAXCODE() As String
            Get
                Return Me.STKTAXCODEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKTAXCODEField, value) <> True) Then
                    Me.STKTAXCODEField = value
                    Me.RaisePropertyChanged("STKTAXCODE")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Kept separate from STKTAXCODE. Assigning one of the two never changes or notifies the
        ''' other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public Property STKPURCHTAXCODE() As String
            Get
                Return Me.STKPURCHTAXCODEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKPURCHTAXCODEField, value) <> True) Then
                    Me.STKPURCHTAXCODEField = value
                    Me.RaisePropertyChanged("STKPURCHTAXCODE")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A Nullable(Of Integer) rather than a Boolean, so every Integer value is accepted and
        ''' stored; no range is checked.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public Property STKISSUEBC() As System.Nullable(Of Integer)
            Get
                Return Me.STKISSUEBCField
            End Get
            Set
                If (Me.STKISSUEBCField.Equals(value) <> True) Then
                    Me.STKISSUEBCField = value
                    Me.RaisePropertyChanged("STKISSUEBC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=17)>  _
        Public Property STKBCFORMAT() As String
            Get
                Return Me.STKBCFORMATField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKBCFORMATField, value) <> True) Then
                    Me.STKBCFORMATField = value
                    Me.RaisePropertyChanged("STKBCFORMAT")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=18)>  _
        Public Property STKSERIALNO() As System.Nullable(Of Integer)
            Get
                Return Me.STKSERIALNOField
            End Get
            Set
                If (Me.STKSERIALNOField.Equals(value) <> True) Then
                    Me.STKSERIALNOField = value
                    Me.RaisePropertyChanged("STKSERIALNO")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=19)>  _
        Public Property STKSCALE() As System.Nullable(Of Integer)
            Get
                Return Me.STKSCALEField
            End Get
            Set
                If (Me.STKSCALEField.Equals(value) <> True) Then
                    Me.STKSCALEField = value
                    Me.RaisePropertyChanged("STKSCALE")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' STKNOMCOGS, STKNOMINCOME, STKNOMASSET and STKNOMWIP are four independent strings with
        ''' consecutive Orders 20 to 23. Reordering them changes their element sequence on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=20)>  _
        Public Property STKNOMCOGS() As String
            Get
                Return Me.STKNOMCOGSField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKNOMCOGSField, value) <> True) Then
                    Me.STKNOMCOGSField = value
                    Me.RaisePropertyChanged("STKNOMCOGS")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=21)>  _
        Public Property STKNOMINCOME() As String
            Get
                Return Me.STKNOMINCOMEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKNOMINCOMEField, value) <> True) Then
                    Me.STKNOMINCOMEField = value
                    Me.RaisePropertyChanged("STKNOMINCOME")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)>  _
        Public Property STKNOMASSET() As String
            Get
                Return Me.STKNOMASSETField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKNOMASSETField, value) <> True) Then
                    Me.STKNOMASSETField = value
                    Me.RaisePropertyChanged("STKNOMASSET")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=23)>  _
        Public Property STKNOMWIP() As String
            Get
                Return Me.STKNOMWIPField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKNOMWIPField, value) <> True) Then
                    Me.STKNOMWIPField = value
                    Me.RaisePropertyChanged("STKNOMWIP")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The first of the Decimal quantity members, each stored exactly as supplied, including
        ''' negative values and any scale.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=24)>  _
        Public Property STKPHYSQTY() As System.Nullable(Of Decimal)
            Get
                Return Me.STKPHYSQTYField
            End Get
            Set
                ' Decimal equality ignores scale. With 10.0 stored, assigning 10.00 makes Equals
                ' return True, so the field keeps 10.0 and no event fires. Reading back gives the
                ' old representation, not the trailing zeros the caller supplied.
                If (Me.STKPHYSQTYField.Equals(value) <> True) Then
                    Me.STKPHYSQTYField = value
                    Me.RaisePropertyChanged("STKPHYSQTY")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The pending, ordered and booked quantities are separate stored values. Nothing here sums
        ''' or compares them with STKPHYSQTY, and changing one raises PropertyChanged only for
        ''' itself.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=25)>  _
        Public Property STKPENDINGSALESQTY() As System.Nullable(Of Decimal)
            Get
                Return Me.STKPENDINGSALESQTYField
            End Get
            Set
                If (Me.STKPENDINGSALESQTYField.Equals(value) <> True) Then
                    Me.STKPENDINGSALESQTYField = value
                    Me.RaisePropertyChanged("STKPENDINGSALESQTY")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=26)>  _
        Public Property STKPENDINGPURCHQTY() As System.Nullable(Of Decimal)
            Get
                Return Me.STKPENDINGPURCHQTYField
            End Get
            Set
                If (Me.STKPENDINGPURCHQTYField.Equals(value) <> True) Then
                    Me.STKPENDINGPURCHQTYField = value
                    Me.RaisePropertyChanged("STKPENDINGPURCHQTY")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=27)>  _
        Public Property STKORDEREDQTY() As System.Nullable(Of Decimal)
            Get
                Return Me.STKORDEREDQTYField
            End Get
            Set
                If (Me.STKORDEREDQTYField.Equals(value) <> True) Then
                    Me.STKORDEREDQTYField = value
                    Me.RaisePropertyChanged("STKORDEREDQTY")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=28)>  _
        Public Property STKBOOKEDQTY() As System.Nullable(Of Decimal)
            Get
                Return Me.STKBOOKEDQTYField
            End Get
            Set
                If (Me.STKBOOKEDQTYField.Equals(value) <> True) Then
                    Me.STKBOOKEDQTYField = value
                    Me.RaisePropertyChanged("STKBOOKEDQTY")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' STKREORDERMINLEVEL, STKREORDERQTY and STKREORDERLEADTIME are plain Nullable(Of Decimal)
        ''' values. The class never compares them with the quantity members or acts on them.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=29)>  _
        Public Property STKREORDERMINLEVEL() As System.Nullable(Of Decimal)
            Get
                Return Me.STKREORDERMINLEVELField
            End Get
            Set
                If (Me.STKREORDERMINLEVELField.Equals(value) <> True) Then
                    Me.STKREORDERMINLEVELField = value
                    Me.RaisePropertyChanged("STKREORDERMINLEVEL")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=30)>  _
        Public Property STKREORDERQTY() As System.Nullable(Of Decimal)
            Get
                Return Me.STKREORDERQTYField
            End Get
            Set
                If (Me.STKREORDERQTYField.Equals(value) <> True) Then
                    Me.STKREORDERQTYField = value
                    Me.RaisePropertyChanged("STKREORDERQTY")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=31)>  _
        Public Property STKREORDERLEADTIME() As System.Nullable(Of Decimal)
            Get
                Return Me.STKREORDERLEADTIMEField
            End Get
            Set
                If (Me.STKREORDERLEADTIMEField.Equals(value) <> True) Then
                    Me.STKREORDERLEADTIMEField = value
                    Me.RaisePropertyChanged("STKREORDERLEADTIME")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' STKSELLING1 through STKSELLING6 are six separate properties with Orders 32 to 37, not an
        ''' array. Code that picks one by a number must map that number to the property itself.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=32)>  _
        Public Property STKSELLING1() As System.Nullable(Of Decimal)
            Get
                Return Me.STKSELLING1Field
            End Get
            Set
                ' Uses the same Decimal value comparison as the quantity members, so a change of
                ' scale alone is not stored.
                If (Me.STKSELLING1Field.Equals(value) <> True) Then
                    Me.STKSELLING1Field = value
                    Me.RaisePropertyChanged("STKSELLING1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=33)>  _
        Public Property STKSELLING2() As System.Nullable(Of Decimal)
            Get
                Return Me.STKSELLING2Field
            End Get
            Set
                If (Me.STKSELLING2Field.Equals(value) <> True) Then
                    Me.STKSELLING2Field = value
                    Me.RaisePropertyChanged("STKSELLING2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=34)>  _
        Public Property STKSELLING3() As System.Nullable(Of Decimal)
            Get
                Return Me.STKSELLING3Field
            End Get
            Set
                If (Me.STKSELLING3Field.Equals(value) <> True) Then
                    Me.STKSELLING3Field = value
                    Me.RaisePropertyChanged("STKSELLING3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=35)>  _
        Public Property STKSELLING4() As System.Nullable(Of Decimal)
            Get
                Return Me.STKSELLING4Field
            End Get
            Set
                If (Me.STKSELLING4Field.Equals(value) <> True) Then
                    Me.STKSELLING4Field = value
                    Me.RaisePropertyChanged("STKSELLING4")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=36)>  _
        Public Property STKSELLING5() As System.Nullable(Of Decimal)
            Get
                Return Me.STKSELLING5Field
            End Get
            Set
                If (Me.STKSELLING5Field.Equals(value) <> True) Then
                    Me.STKSELLING5Field = value
                    Me.RaisePropertyChanged("STKSELLING5")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=37)>  _
        Public Property STKSELLING6() As System.Nullable(Of Decimal)
            Get
                Return Me.STKSELLING6Field
            End Get
            Set
                If (Me.STKSELLING6Field.Equals(value) <> True) Then
                    Me.STKSELLING6Field = value
                    Me.RaisePropertyChanged("STKSELLING6")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accepts any Integer or no value. The setter does not check it against the number of
        ''' STKSELLING members or any other range.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=38)>  _
        Public Property STKDEFSP() As System.Nullable(Of Integer)
            Get
                Return Me.STKDEFSPField
            End Get
            Set
                If (Me.STKDEFSPField.Equals(value) <> True) Then
                    Me.STKDEFSPField = value
                    Me.RaisePropertyChanged("STKDEFSP")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' STKMARKUP1PER through STKMARKUP6PER, Orders 39 to 44, share only a numbering pattern
        ''' with the STKSELLING members. Setting one computes nothing and raises PropertyChanged for
        ''' that member alone.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=39)>  _
        Public Property STKMARKUP1PER() As System.Nullable(Of Decimal)
            Get
                Return Me.STKMARKUP1PERField
            End Get
            Set
                If (Me.STKMARKUP1PERField.Equals(value) <> True) Then
                    Me.STKMARKUP1PERField = value
                    Me.RaisePropertyChanged("STKMARKUP1PER")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=40)>  _
        Public Property STKMARKUP2PER() As System.Nullable(Of Decimal)
            Get
                Return Me.STKMARKUP2PERField
            End Get
            Set
                If (Me.STKMARKUP2PERField.Equals(value) <> True) Then
                    Me.STKMARKUP2PERField = value
                    Me.RaisePropertyChanged("STKMARKUP2PER")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=41)>  _
        Public Property STKMARKUP3PER() As System.Nullable(Of Decimal)
            Get
                Return Me.STKMARKUP3PERField
            End Get
            Set
                If (Me.STKMARKUP3PERField.Equals(value) <> True) Then
                    Me.STKMARKUP3PERField = value
                    Me.RaisePropertyChanged("STKMARKUP3PER")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=42)>  _
        Public Property STKMARKUP4PER() As System.Nullable(Of Decimal)
            Get
                Return Me.STKMARKUP4PERField
            End Get
            Set
                If (Me.STKMARKUP4PERField.Equals(value) <> True) Then
                    Me.STKMARKUP4PERField = value
                    Me.RaisePropertyChanged("STKMARKUP4PER")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=43)>  _
        Public Property STKMARKUP5PER() As System.Nullable(Of Decimal)
            Get
                Return Me.STKMARKUP5PERField
            End Get
            Set
                If (Me.STKMARKUP5PERField.Equals(value) <> True) Then
                    Me.STKMARKUP5PERField = value
                    Me.RaisePropertyChanged("STKMARKUP5PER")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=44)>  _
        Public Property STKMARKUP6PER() As System.Nullable(Of Decimal)
            Get
                Return Me.STKMARKUP6PERField
            End Get
            Set
                If (Me.STKMARKUP6PERField.Equals(value) <> True) Then
                    Me.STKMARKUP6PERField = value
                    Me.RaisePropertyChanged("STKMARKUP6PER")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A Nullable(Of Char) compared by Equals, which is ordinal and case-sensitive: 'Y' stored
        ''' and 'y' assigned counts as a change, so the new value is stored and notified.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=45)>  _
        Public Property STKMARKUP() As System.Nullable(Of Char)
            Get
                Return Me.STKMARKUPField
            End Get
            Set
                If (Me.STKMARKUPField.Equals(value) <> True) Then
                    Me.STKMARKUPField = value
                    Me.RaisePropertyChanged("STKMARKUP")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' STKSAMEAS, STKSUPPLIER and STKSUPSTKCODE are plain strings compared by reference.
        ''' Nothing here checks that they refer to an existing record.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=46)>  _
        Public Property STKSAMEAS() As String
            Get
                Return Me.STKSAMEASField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKSAMEASField, value) <> True) Then
                    Me.STKSAMEASField = value
                    Me.RaisePropertyChanged("STKSAMEAS")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=47)>  _
        Public Property STKSUPPLIER() As String
            Get
                Return Me.STKSUPPLIERField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKSUPPLIERField, value) <> True) Then
                    Me.STKSUPPLIERField = value
                    Me.RaisePropertyChanged("STKSUPPLIER")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=48)>  _
        Public Property STKSUPSTKCODE() As String
            Get
                Return Me.STKSUPSTKCODEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKSUPSTKCODEField, value) <> True) Then
                    Me.STKSUPSTKCODEField = value
                    Me.RaisePropertyChanged("STKSUPSTKCODE")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same Char comparison as STKMARKUP: an empty value and any character are different, and
        ''' two equal characters are not.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=49)>  _
        Public Property STKIMPORTED() As System.Nullable(Of Char)
            Get
                Return Me.STKIMPORTEDField
            End Get
            Set
                If (Me.STKIMPORTEDField.Equals(value) <> True) Then
                    Me.STKIMPORTEDField = value
                    Me.RaisePropertyChanged("STKIMPORTED")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String, so leading zeros or separators in the text survive unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=50)>  _
        Public Property STKHSCODE() As String
            Get
                Return Me.STKHSCODEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKHSCODEField, value) <> True) Then
                    Me.STKHSCODEField = value
                    Me.RaisePropertyChanged("STKHSCODE")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' STKSTDCOST, STKLASTCOST, STKPREVCOST and STKAVGCOST are stored independently. Setting
        ''' STKLASTCOST does not move the old value into STKPREVCOST or recompute STKAVGCOST, and
        ''' each raises only its own name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=51)>  _
        Public Property STKSTDCOST() As System.Nullable(Of Decimal)
            Get
                Return Me.STKSTDCOSTField
            End Get
            Set
                If (Me.STKSTDCOSTField.Equals(value) <> True) Then
                    Me.STKSTDCOSTField = value
                    Me.RaisePropertyChanged("STKSTDCOST")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=52)>  _
        Public Property STKLASTCOST() As System.Nullable(Of Decimal)
            Get
                Return Me.STKLASTCOSTField
            End Get
            Set
                If (Me.STKLASTCOSTField.Equals(value) <> True) Then
                    Me.STKLASTCOSTField = value
                    Me.RaisePropertyChanged("STKLASTCOST")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=53)>  _
        Public Property STKPREVCOST() As System.Nullable(Of Decimal)
            Get
                Return Me.STKPREVCOSTField
            End Get
            Set
                If (Me.STKPREVCOSTField.Equals(value) <> True) Then
                    Me.STKPREVCOSTField = value
                    Me.RaisePropertyChanged("STKPREVCOST")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=54)>  _
        Public Property STKAVGCOST() As System.Nullable(Of Decimal)
            Get
                Return Me.STKAVGCOSTField
            End Get
            Set
                If (Me.STKAVGCOSTField.Equals(value) <> True) Then
                    Me.STKAVGCOSTField = value
                    Me.RaisePropertyChanged("STKAVGCOST")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Pallet, outer and pack members each come as a String code, a Nullable(Of Decimal)
        ''' divisor or quantity, and a plain Integer type. No member divides by the divisors, so
        ''' zero or empty is accepted; code that later divides must guard against both.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=55)>  _
        Public Property STKPALLETCODE() As String
            Get
                Return Me.STKPALLETCODEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKPALLETCODEField, value) <> True) Then
                    Me.STKPALLETCODEField = value
                    Me.RaisePropertyChanged("STKPALLETCODE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=56)>  _
        Public Property STKPALLETDIVISOR() As System.Nullable(Of Decimal)
            Get
                Return Me.STKPALLETDIVISORField
            End Get
            Set
                If (Me.STKPALLETDIVISORField.Equals(value) <> True) Then
                    Me.STKPALLETDIVISORField = value
                    Me.RaisePropertyChanged("STKPALLETDIVISOR")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Because this is a plain Integer, callers cannot clear it. Assigning 0 to a new instance
        ''' raises nothing, since the field already holds 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=57)>  _
        Public Property STKPALLETTYPE() As Integer
            Get
                Return Me.STKPALLETTYPEField
            End Get
            Set
                ' Integer.Equals compares the two values directly, so only a different number
                ' stores and notifies.
                If (Me.STKPALLETTYPEField.Equals(value) <> True) Then
                    Me.STKPALLETTYPEField = value
                    Me.RaisePropertyChanged("STKPALLETTYPE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=58)>  _
        Public Property STKOUTERCODE() As String
            Get
                Return Me.STKOUTERCODEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKOUTERCODEField, value) <> True) Then
                    Me.STKOUTERCODEField = value
                    Me.RaisePropertyChanged("STKOUTERCODE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=59)>  _
        Public Property STKOUTERDIVISOR() As System.Nullable(Of Decimal)
            Get
                Return Me.STKOUTERDIVISORField
            End Get
            Set
                If (Me.STKOUTERDIVISORField.Equals(value) <> True) Then
                    Me.STKOUTERDIVISORField = value
                    Me.RaisePropertyChanged("STKOUTERDIVISOR")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same plain Integer behavior as STKPALLETTYPE: always written on serialization, since
        ''' EmitDefaultValue is left at its default, and never empty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=60)>  _
        Public Property STKOUTERTYPE() As Integer
            Get
                Return Me.STKOUTERTYPEField
            End Get
            Set
                If (Me.STKOUTERTYPEField.Equals(value) <> True) Then
                    Me.STKOUTERTYPEField = value
                    Me.RaisePropertyChanged("STKOUTERTYPE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=61)>  _
        Public Property STKPACKCODE() As String
            Get
                Return Me.STKPACKCODEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKPACKCODEField, value) <> True) Then
                    Me.STKPACKCODEField = value
                    Me.RaisePropertyChanged("STKPACKCODE")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Paired in Order with STKPACKCODE and STKPACKTYPE only by position; no member here checks
        ''' one against another.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=62)>  _
        Public Property STKUNITQTY() As System.Nullable(Of Decimal)
            Get
                Return Me.STKUNITQTYField
            End Get
            Set
                If (Me.STKUNITQTYField.Equals(value) <> True) Then
                    Me.STKUNITQTYField = value
                    Me.RaisePropertyChanged("STKUNITQTY")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=63)>  _
        Public Property STKPACKTYPE() As Integer
            Get
                Return Me.STKPACKTYPEField
            End Get
            Set
                If (Me.STKPACKTYPEField.Equals(value) <> True) Then
                    Me.STKPACKTYPEField = value
                    Me.RaisePropertyChanged("STKPACKTYPE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=64)>  _
        Public Property STKUNITCODE() As String
            Get
                Return Me.STKUNITCODEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKUNITCODEField, value) <> True) Then
                    Me.STKUNITCODEField = value
                    Me.RaisePropertyChanged("STKUNITCODE")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A Nullable(Of Integer) rather than a Boolean, so values other than 0 and 1 are stored
        ''' without complaint.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=65)>  _
        Public Property STKUNITDIVISIBLE() As System.Nullable(Of Integer)
            Get
                Return Me.STKUNITDIVISIBLEField
            End Get
            Set
                If (Me.STKUNITDIVISIBLEField.Equals(value) <> True) Then
                    Me.STKUNITDIVISIBLEField = value
                    Me.RaisePropertyChanged("STKUNITDIVISIBLE")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' STKSALESUNITLEVEL and STKPURCHASESUNITLEVEL accept any Integer or no value. Neither is
        ''' checked against the pallet, outer or pack members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=66)>  _
        Public Property STKSALESUNITLEVEL() As System.Nullable(Of Integer)
            Get
                Return Me.STKSALESUNITLEVELField
            End Get
            Set
                If (Me.STKSALESUNITLEVELField.Equals(value) <> True) Then
                    Me.STKSALESUNITLEVELField = value
                    Me.RaisePropertyChanged("STKSALESUNITLEVEL")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=67)>  _
        Public Property STKPURCHASESUNITLEVEL() As System.Nullable(Of Integer)
            Get
                Return Me.STKPURCHASESUNITLEVELField
            End Get
            Set
                If (Me.STKPURCHASESUNITLEVELField.Equals(value) <> True) Then
                    Me.STKPURCHASESUNITLEVELField = value
                    Me.RaisePropertyChanged("STKPURCHASESUNITLEVEL")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' STKUNITWEIGHT, STKUNITVOLUME, STKUNITAREA and STKUNITLENGTH are independent Decimals. No
        ''' conversion or unit handling happens in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=68)>  _
        Public Property STKUNITWEIGHT() As System.Nullable(Of Decimal)
            Get
                Return Me.STKUNITWEIGHTField
            End Get
            Set
                If (Me.STKUNITWEIGHTField.Equals(value) <> True) Then
                    Me.STKUNITWEIGHTField = value
                    Me.RaisePropertyChanged("STKUNITWEIGHT")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=69)>  _
        Public Property STKUNITVOLUME() As System.Nullable(Of Decimal)
            Get
                Return Me.STKUNITVOLUMEField
            End Get
            Set
                If (Me.STKUNITVOLUMEField.Equals(value) <> True) Then
                    Me.STKUNITVOLUMEField = value
                    Me.RaisePropertyChanged("STKUNITVOLUME")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=70)>  _
        Public Property STKUNITAREA() As System.Nullable(Of Decimal)
            Get
                Return Me.STKUNITAREAField
            End Get
            Set
                If (Me.STKUNITAREAField.Equals(value) <> True) Then
                    Me.STKUNITAREAField = value
                    Me.RaisePropertyChanged("STKUNITAREA")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=71)>  _
        Public Property STKUNITLENGTH() As System.Nullable(Of Decimal)
            Get
                Return Me.STKUNITLENGTHField
            End Get
            Set
                If (Me.STKUNITLENGTHField.Equals(value) <> True) Then
                    Me.STKUNITLENGTHField = value
                    Me.RaisePropertyChanged("STKUNITLENGTH")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' STKPRINTERCODE and STKUSERID are plain strings with reference comparison, so an
        ''' equal-text but different instance still notifies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=72)>  _
        Public Property STKPRINTERCODE() As String
            Get
                Return Me.STKPRINTERCODEField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKPRINTERCODEField, value) <> True) Then
                    Me.STKPRINTERCODEField = value
                    Me.RaisePropertyChanged("STKPRINTERCODE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=73)>  _
        Public Property STKUSERID() As String
            Get
                Return Me.STKUSERIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKUSERIDField, value) <> True) Then
                    Me.STKUSERIDField = value
                    Me.RaisePropertyChanged("STKUSERID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this class stamps STKCREATED or STKLASTMODIFIED. They change only when
        ''' assigned, and setting any other property leaves STKLASTMODIFIED as it was.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=74)>  _
        Public Property STKCREATED() As System.Nullable(Of Date)
            Get
                Return Me.STKCREATEDField
            End Get
            Set
                ' Equals on Nullable(Of Date) compares ticks only. Replacing a Local value with a
                ' Utc value of the same tick count counts as no change, so the field keeps the old
                ' Kind and no event fires.
                If (Me.STKCREATEDField.Equals(value) <> True) Then
                    Me.STKCREATEDField = value
                    Me.RaisePropertyChanged("STKCREATED")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=75)>  _
        Public Property STKLASTMODIFIED() As System.Nullable(Of Date)
            Get
                Return Me.STKLASTMODIFIEDField
            End Get
            Set
                If (Me.STKLASTMODIFIEDField.Equals(value) <> True) Then
                    Me.STKLASTMODIFIEDField = value
                    Me.RaisePropertyChanged("STKLASTMODIFIED")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' STKLASTGOODSIN and STKLASTGOODSOUT are stored as assigned. No other setter, including
        ''' the quantity members, updates them.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=76)>  _
        Public Property STKLASTGOODSIN() As System.Nullable(Of Date)
            Get
                Return Me.STKLASTGOODSINField
            End Get
            Set
                If (Me.STKLASTGOODSINField.Equals(value) <> True) Then
                    Me.STKLASTGOODSINField = value
                    Me.RaisePropertyChanged("STKLASTGOODSIN")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=77)>  _
        Public Property STKLASTGOODSOUT() As System.Nullable(Of Date)
            Get
                Return Me.STKLASTGOODSOUTField
            End Get
            Set
                If (Me.STKLASTGOODSOUTField.Equals(value) <> True) Then
                    Me.STKLASTGOODSOUTField = value
                    Me.RaisePropertyChanged("STKLASTGOODSOUT")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Held as one opaque String. This class does not parse or split it, so whatever structure
        ''' it carries is defined by the code that reads it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=78)>  _
        Public Property STKEXTRAFIELDS() As String
            Get
                Return Me.STKEXTRAFIELDSField
            End Get
            Set
                If (Object.ReferenceEquals(Me.STKEXTRAFIELDSField, value) <> True) Then
                    Me.STKEXTRAFIELDSField = value
                    Me.RaisePropertyChanged("STKEXTRAFIELDS")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized and notified like every other member. No other member of this class uses its
        ''' value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=79)>  _
        Public Property STKDUMMY() As System.Nullable(Of Char)
            Get
                Return Me.STKDUMMYField
            End Get
            Set
                If (Me.STKDUMMYField.Equals(value) <> True) Then
                    Me.STKDUMMYField = value
                    Me.RaisePropertyChanged("STKDUMMY")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The DataMember name is taken from the property, so the element must be spelled with this
        ''' exact mixed case. XML names are case-sensitive, and an element spelled STKSYNCFLAG would
        ''' not match and would go to ExtensionData.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=80)>  _
        Public Property StkSyncFlag() As Integer
            Get
                Return Me.StkSyncFlagField
            End Get
            Set
                If (Me.StkSyncFlagField.Equals(value) <> True) Then
                    Me.StkSyncFlagField = value
                    Me.RaisePropertyChanged("StkSyncFlag")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue False, the element is left out entirely when the array is Nothing,
        ''' while an empty array is still written as an empty element. On read, a missing element
        ''' leaves the property Nothing, so callers must tell Nothing apart from zero length.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=81)>  _
        Public Property TAXCodes() As TAXCode()
            Get
                ' Returns the stored array itself. A caller that changes elements through it
                ' changes this object's data without any PropertyChanged.
                Return Me.TAXCodesField
            End Get
            Set
                ' Only a different array reference counts as a change. Replacing, adding or
                ' removing items inside the current array raises nothing, so assign a new array to
                ' notify listeners.
                If (Object.ReferenceEquals(Me.TAXCodesField, value) <> True) Then
                    Me.TAXCodesField = value
                    Me.RaisePropertyChanged("TAXCodes")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A single StockPhoto, omitted from the output when Nothing because EmitDefaultValue is
        ''' False. It is the last member in the sequence, at Order 82.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=82)>  _
        Public Property StockPhotos() As StockPhoto
            Get
                Return Me.StockPhotosField
            End Get
            Set
                ' Reference comparison again: changes made inside the current StockPhoto instance
                ' are not noticed here. Only assigning another instance, or Nothing, notifies.
                If (Object.ReferenceEquals(Me.StockPhotosField, value) <> True) Then
                    Me.StockPhotosField = value
                    Me.RaisePropertyChanged("StockPhotos")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so derived types can raise the event for their own members. VB RaiseEvent
        ''' does nothing when no handler is attached, so setters work on instances nobody listens
        ''' to. Every setter passes its own property name as a string literal; renaming a property
        ''' means changing that literal too, or listeners will keep receiving the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the caller's thread, inside the setter, after the
            ' field has been updated. A slow handler slows every assignment that changes a value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
