' Holds one stock category record that is exchanged with a service through DataContractSerializer,
' with a code, a description, two nullable values and an array of Stock items. Each property
' setter stores the new value and raises PropertyChanged only when it counts as different, so
' listeners are told about real changes. Elements that the serializer reads but that match no data
' member are kept in ExtensionData and written back when the object is serialized again.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StkCateg", [Namespace]:="http://schemas.datacontract.org/2004/07/TELLERIODataDAL"),  _
     System.SerializableAttribute()>  _
    Partial Public Class StkCateg
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps the extension data out of formatter serialization; DataContractSerializer reaches
        ''' it through IExtensibleDataObject instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter deserialization succeed when the stream has no value for
        ''' this field.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SCCODEField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SCDESCField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SCFILTERSField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SCDUMMYField As System.Nullable(Of Char)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StocksField() As Stock
        
        ''' <summary>
        ''' The serializer fills and reads this itself, so callers normally leave it alone.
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
        Public Property SCCODE() As String
            Get
                Return Me.SCCODEField
            End Get
            Set
                ' Strings are compared by reference, so assigning a different instance with the
                ' same text, such as a new "A" over "A", still raises the event.
                If (Object.ReferenceEquals(Me.SCCODEField, value) <> true) Then
                    Me.SCCODEField = value
                    Me.RaisePropertyChanged("SCCODE")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SCDESC() As String
            Get
                Return Me.SCDESCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SCDESCField, value) <> true) Then
                    Me.SCDESCField = value
                    Me.RaisePropertyChanged("SCDESC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SCFILTERS() As System.Nullable(Of Integer)
            Get
                Return Me.SCFILTERSField
            End Get
            Set
                ' Nullable Equals compares by value, so Nothing over Nothing or 5 over 5 raises
                ' nothing.
                If (Me.SCFILTERSField.Equals(value) <> true) Then
                    Me.SCFILTERSField = value
                    Me.RaisePropertyChanged("SCFILTERS")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Members without an explicit Order are written first, in alphabetical order, so this
        ''' element follows SCCODE, SCDESC and SCFILTERS.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property SCDUMMY() As System.Nullable(Of Char)
            Get
                Return Me.SCDUMMYField
            End Get
            Set
                If (Me.SCDUMMYField.Equals(value) <> true) Then
                    Me.SCDUMMYField = value
                    Me.RaisePropertyChanged("SCDUMMY")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' When Stocks is Nothing, the element is left out of the output entirely.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property Stocks() As Stock()
            Get
                Return Me.StocksField
            End Get
            Set
                ' Only replacing the array raises the event; changing its elements in place does
                ' not.
                If (Object.ReferenceEquals(Me.StocksField, value) <> true) Then
                    Me.StocksField = value
                    Me.RaisePropertyChanged("Stocks")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event with Me as sender; with no handlers attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
