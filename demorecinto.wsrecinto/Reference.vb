Option Strict On
Option Explicit On

Imports System.Runtime.Serialization


''' <summary>
''' Root payload of the notification, written as the Recinto element inside the request body.
''' Operaciones has no Order, so it goes first; Folio (1), Camion (2) and Chofer (3) follow.
''' Changing an Order value changes the element sequence the service receives. SerializableAttribute
''' also allows binary serialization, where the field attributes below apply instead of the
''' DataMember ones.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="RequestNotificaArriboTransporte", [Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class RequestNotificaArriboTransporte
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds XML elements the DataContractSerializer did not recognise during deserialization, so
    ''' they are written out again if this same object is re-serialized. NonSerialized excludes the
    ''' field from binary serialization, so that data is lost on that path.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' OptionalField only matters to the binary and SOAP formatters. A stream without this field
    ''' still deserializes and leaves the field Nothing instead of throwing. Data contract behaviour
    ''' is governed by the DataMember attribute on the property.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private OperacionesField As Operacion
    
    ''' <summary>
    ''' Array of folios. On the wire, Nothing and an empty array differ: with EmitDefaultValue
    ''' false, Nothing produces no element, while a zero-length array is written as an empty
    ''' element.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FolioField() As Folios
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CamionField As Transporte
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ChoferField As Operador
    
    ''' <summary>
    ''' Browsable(false) hides this from property grids and designers. Unlike the data properties,
    ''' its setter raises no change notification.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With EmitDefaultValue false, a Nothing value writes no element. On receipt, a missing
    ''' element leaves the property Nothing rather than failing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property Operaciones() As Operacion
        Get
            Return Me.OperacionesField
        End Get
        Set
            ' The setter compares references. Reassigning the same Operacion instance is silent. A
            ' New Operacion with identical contents still counts as a change and raises
            ' PropertyChanged with the name "Operaciones".
            If (Object.ReferenceEquals(Me.OperacionesField, value) <> true) Then
                Me.OperacionesField = value
                Me.RaisePropertyChanged("Operaciones")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places Folio after Operaciones, whose default Order sorts first, and before Camion
    ''' and Chofer.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public Property Folio() As Folios()
        Get
            Return Me.FolioField
        End Get
        Set
            If (Object.ReferenceEquals(Me.FolioField, value) <> true) Then
                Me.FolioField = value
                ' Listeners match this literal against property names, so renaming the property
                ' means changing the string too.
                Me.RaisePropertyChanged("Folio")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This Transporte object is separate from the flat vehicle strings in Operacion (NumEconomico,
    ''' PlacaCamion and others). Nothing here keeps the two in step.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public Property Camion() As Transporte
        Get
            Return Me.CamionField
        End Get
        Set
            If (Object.ReferenceEquals(Me.CamionField, value) <> true) Then
                Me.CamionField = value
                Me.RaisePropertyChanged("Camion")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Likewise, this Operador is independent of the operator strings inside Operacion. Each is
    ''' serialized exactly as the caller filled it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public Property Chofer() As Operador
        Get
            Return Me.ChoferField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ChoferField, value) <> true) Then
                Me.ChoferField = value
                Me.RaisePropertyChanged("Chofer")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers run synchronously on the thread that executed the setter. Deserialization also goes
    ''' through the setters, but on a freshly created object no handler is attached yet.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' In Visual Basic, RaiseEvent with no subscribers does nothing, so setters may call this
    ''' unconditionally. It is Protected so derived classes can announce their own properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


''' <summary>
''' One access event: time and gate, then vehicle and operator details carried as plain strings.
''' FechaHoraAcceso and PuertaAcceso have no Order, so they are sorted alphabetically ahead of
''' IdOperacion (Order 2) and the numbered members that follow.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="Operacion", [Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class Operacion
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' This field has no OptionalField, matching IsRequired on its property. A binary stream
    ''' without it fails to deserialize instead of defaulting.
    ''' </summary>
    Private FechaHoraAccesoField As Date
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PuertaAccesoField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private IdOperacionField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NumEconomicoField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PlacaCamionField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TagRFIDField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NumPolizaField As String
    
    ''' <summary>
    ''' The other non-optional value field here. Like FechaHoraAccesoField, a binary stream must
    ''' contain it.
    ''' </summary>
    Private FecVenPolField As Date
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PropietarioField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BadgeIdOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NombreOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ApaternoOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AmaternoOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NumLicOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TipoLicOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FecVenLicOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private EstadoCALTField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private EstadoRecintoField As String
    
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsRequired true means the serializer always writes this Date. If it was never set, Date's
    ''' default value is sent. Deserialization throws if the element is absent.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property FechaHoraAcceso() As Date
        Get
            Return Me.FechaHoraAccesoField
        End Get
        Set
            ' Value-type setters use Equals instead of ReferenceEquals. Assigning a Date with the
            ' same ticks as the stored one raises nothing, even if its Kind differs, because Date
            ' equality compares ticks only.
            If (Me.FechaHoraAccesoField.Equals(value) <> true) Then
                Me.FechaHoraAccesoField = value
                Me.RaisePropertyChanged("FechaHoraAcceso")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property PuertaAcceso() As String
        Get
            Return Me.PuertaAccesoField
        End Get
        Set
            ' String setters compare references. If PuertaAcceso holds "A" and another, separately
            ' built string "A" is assigned, the event fires although the text matches. Assigning
            ' Nothing over Nothing is silent.
            If (Object.ReferenceEquals(Me.PuertaAccesoField, value) <> true) Then
                Me.PuertaAccesoField = value
                Me.RaisePropertyChanged("PuertaAcceso")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No member uses Order 1. Gaps do not matter; only the relative Order values and the
    ''' alphabetical tie-break decide the sequence.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public Property IdOperacion() As String
        Get
            Return Me.IdOperacionField
        End Get
        Set
            If (Object.ReferenceEquals(Me.IdOperacionField, value) <> true) Then
                Me.IdOperacionField = value
                Me.RaisePropertyChanged("IdOperacion")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public Property NumEconomico() As String
        Get
            Return Me.NumEconomicoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NumEconomicoField, value) <> true) Then
                Me.NumEconomicoField = value
                Me.RaisePropertyChanged("NumEconomico")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
    Public Property PlacaCamion() As String
        Get
            Return Me.PlacaCamionField
        End Get
        Set
            ' This plate string is stored independently of Transporte.PlacaCamion. Setting one
            ' leaves the other unchanged.
            If (Object.ReferenceEquals(Me.PlacaCamionField, value) <> true) Then
                Me.PlacaCamionField = value
                Me.RaisePropertyChanged("PlacaCamion")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
    Public Property TagRFID() As String
        Get
            Return Me.TagRFIDField
        End Get
        Set
            If (Object.ReferenceEquals(Me.TagRFIDField, value) <> true) Then
                Me.TagRFIDField = value
                Me.RaisePropertyChanged("TagRFID")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
    Public Property NumPoliza() As String
        Get
            Return Me.NumPolizaField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NumPolizaField, value) <> true) Then
                Me.NumPolizaField = value
                Me.RaisePropertyChanged("NumPoliza")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' FecVenPol is required in the same way as FechaHoraAcceso, so an unset value is still sent as
    ''' Date's default.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
    Public Property FecVenPol() As Date
        Get
            Return Me.FecVenPolField
        End Get
        Set
            If (Me.FecVenPolField.Equals(value) <> true) Then
                Me.FecVenPolField = value
                Me.RaisePropertyChanged("FecVenPol")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
    Public Property Propietario() As String
        Get
            Return Me.PropietarioField
        End Get
        Set
            If (Object.ReferenceEquals(Me.PropietarioField, value) <> true) Then
                Me.PropietarioField = value
                Me.RaisePropertyChanged("Propietario")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The operator fields from here to NumLicOperador appear again on Operador. They are
    ''' serialized separately in both places, and each carries whatever its caller assigned.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
    Public Property BadgeIdOperador() As String
        Get
            Return Me.BadgeIdOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.BadgeIdOperadorField, value) <> true) Then
                Me.BadgeIdOperadorField = value
                Me.RaisePropertyChanged("BadgeIdOperador")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
    Public Property NombreOperador() As String
        Get
            Return Me.NombreOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NombreOperadorField, value) <> true) Then
                Me.NombreOperadorField = value
                Me.RaisePropertyChanged("NombreOperador")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
    Public Property ApaternoOperador() As String
        Get
            Return Me.ApaternoOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ApaternoOperadorField, value) <> true) Then
                Me.ApaternoOperadorField = value
                Me.RaisePropertyChanged("ApaternoOperador")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
    Public Property AmaternoOperador() As String
        Get
            Return Me.AmaternoOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.AmaternoOperadorField, value) <> true) Then
                Me.AmaternoOperadorField = value
                Me.RaisePropertyChanged("AmaternoOperador")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
    Public Property NumLicOperador() As String
        Get
            Return Me.NumLicOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NumLicOperadorField, value) <> true) Then
                Me.NumLicOperadorField = value
                Me.RaisePropertyChanged("NumLicOperador")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
    Public Property TipoLicOperador() As String
        Get
            Return Me.TipoLicOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.TipoLicOperadorField, value) <> true) Then
                Me.TipoLicOperadorField = value
                Me.RaisePropertyChanged("TipoLicOperador")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This expiry is typed as String, not Date, so any text passes through unparsed and unchecked.
    ''' Its format is whatever the caller supplies.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
    Public Property FecVenLicOperador() As String
        Get
            Return Me.FecVenLicOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.FecVenLicOperadorField, value) <> true) Then
                Me.FecVenLicOperadorField = value
                Me.RaisePropertyChanged("FecVenLicOperador")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
    Public Property EstadoCALT() As String
        Get
            Return Me.EstadoCALTField
        End Get
        Set
            ' EstadoCALT and EstadoRecinto also exist on Folios. Setting them on an Operacion does
            ' not touch any folio.
            If (Object.ReferenceEquals(Me.EstadoCALTField, value) <> true) Then
                Me.EstadoCALTField = value
                Me.RaisePropertyChanged("EstadoCALT")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
    Public Property EstadoRecinto() As String
        Get
            Return Me.EstadoRecintoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.EstadoRecintoField, value) <> true) Then
                Me.EstadoRecintoField = value
                Me.RaisePropertyChanged("EstadoRecinto")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by every data-property setter of Operacion when the stored value changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same helper as in the other contract classes. Each class declares its own, since they share
    ''' no base type besides Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


''' <summary>
''' Vehicle details. NumEconomico, PlacaCamion and TagRFID have no Order, so they go out in that
''' alphabetical order. NumPoliza (Order 3) through TipoCamion (Order 15) follow.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="Transporte", [Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class Transporte
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NumEconomicoField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PlacaCamionField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TagRFIDField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NumPolizaField As String
    
    ''' <summary>
    ''' The only non-optional field of Transporte, paired with the IsRequired FecVenPol property.
    ''' </summary>
    Private FecVenPolField As Date
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TipoPolizaField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PropietarioField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AseguradoraField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private Num_SerieField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MarcaField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ModeloField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private Num_MotorField As String
    
    ''' <summary>
    ''' The element name comes from the property name Año, including the ñ. XML names allow it, so
    ''' the element is written as is, and the receiving side must use the same spelling.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AñoField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ColorField As String
    
    ''' <summary>
    ''' NumMotorField and Num_MotorField are separate members with separate element names. Setting
    ''' one has no effect on the other.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NumMotorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TipoCamionField As String
    
    <Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without an explicit Order, this member, PlacaCamion and TagRFID sort by name before all the
    ''' numbered members.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property NumEconomico() As String
        Get
            Return Me.NumEconomicoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NumEconomicoField, value) <> true) Then
                Me.NumEconomicoField = value
                Me.RaisePropertyChanged("NumEconomico")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property PlacaCamion() As String
        Get
            Return Me.PlacaCamionField
        End Get
        Set
            If (Object.ReferenceEquals(Me.PlacaCamionField, value) <> true) Then
                Me.PlacaCamionField = value
                Me.RaisePropertyChanged("PlacaCamion")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property TagRFID() As String
        Get
            Return Me.TagRFIDField
        End Get
        Set
            If (Object.ReferenceEquals(Me.TagRFIDField, value) <> true) Then
                Me.TagRFIDField = value
                Me.RaisePropertyChanged("TagRFID")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public Property NumPoliza() As String
        Get
            Return Me.NumPolizaField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NumPolizaField, value) <> true) Then
                Me.NumPolizaField = value
                Me.RaisePropertyChanged("NumPoliza")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' FecVenPol is IsRequired, so it is always emitted, and a reply or stream missing it fails
    ''' deserialization.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
    Public Property FecVenPol() As Date
        Get
            Return Me.FecVenPolField
        End Get
        Set
            If (Me.FecVenPolField.Equals(value) <> true) Then
                Me.FecVenPolField = value
                Me.RaisePropertyChanged("FecVenPol")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
    Public Property TipoPoliza() As String
        Get
            Return Me.TipoPolizaField
        End Get
        Set
            If (Object.ReferenceEquals(Me.TipoPolizaField, value) <> true) Then
                Me.TipoPolizaField = value
                Me.RaisePropertyChanged("TipoPoliza")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
    Public Property Propietario() As String
        Get
            Return Me.PropietarioField
        End Get
        Set
            If (Object.ReferenceEquals(Me.PropietarioField, value) <> true) Then
                Me.PropietarioField = value
                Me.RaisePropertyChanged("Propietario")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
    Public Property Aseguradora() As String
        Get
            Return Me.AseguradoraField
        End Get
        Set
            If (Object.ReferenceEquals(Me.AseguradoraField, value) <> true) Then
                Me.AseguradoraField = value
                Me.RaisePropertyChanged("Aseguradora")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
    Public Property Num_Serie() As String
        Get
            Return Me.Num_SerieField
        End Get
        Set
            If (Object.ReferenceEquals(Me.Num_SerieField, value) <> true) Then
                Me.Num_SerieField = value
                Me.RaisePropertyChanged("Num_Serie")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
    Public Property Marca() As String
        Get
            Return Me.MarcaField
        End Get
        Set
            If (Object.ReferenceEquals(Me.MarcaField, value) <> true) Then
                Me.MarcaField = value
                Me.RaisePropertyChanged("Marca")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
    Public Property Modelo() As String
        Get
            Return Me.ModeloField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ModeloField, value) <> true) Then
                Me.ModeloField = value
                Me.RaisePropertyChanged("Modelo")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Num_Motor (Order 11) and NumMotor (Order 14) are both sent when set, each under its own
    ''' element name.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
    Public Property Num_Motor() As String
        Get
            Return Me.Num_MotorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.Num_MotorField, value) <> true) Then
                Me.Num_MotorField = value
                Me.RaisePropertyChanged("Num_Motor")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Año is held as a String, so no numeric range or format is enforced here.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
    Public Property Año() As String
        Get
            Return Me.AñoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.AñoField, value) <> true) Then
                Me.AñoField = value
                Me.RaisePropertyChanged("Año")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
    Public Property Color() As String
        Get
            Return Me.ColorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ColorField, value) <> true) Then
                Me.ColorField = value
                Me.RaisePropertyChanged("Color")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
    Public Property NumMotor() As String
        Get
            Return Me.NumMotorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NumMotorField, value) <> true) Then
                Me.NumMotorField = value
                Me.RaisePropertyChanged("NumMotor")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
    Public Property TipoCamion() As String
        Get
            Return Me.TipoCamionField
        End Get
        Set
            If (Object.ReferenceEquals(Me.TipoCamionField, value) <> true) Then
                Me.TipoCamionField = value
                Me.RaisePropertyChanged("TipoCamion")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


''' <summary>
''' Driver details. BadgeIdOperador and NombreOperador have no Order and sort alphabetically ahead
''' of ApaternoOperador (Order 2) through Tag_RFID (Order 10). Every member is an optional string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="Operador", [Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class Operador
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' Every field in Operador carries OptionalField, so a binary stream missing any of them still
    ''' deserializes.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BadgeIdOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NombreOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ApaternoOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AmaternoOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NumLicOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TipoLicOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FecVenLicOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CURPOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NSSOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FechaNacOperadorField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private Tag_RFIDField As String
    
    ''' <summary>
    ''' Same round-trip store as the other classes: unknown elements kept here are re-emitted on
    ''' re-serialization of this instance.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property BadgeIdOperador() As String
        Get
            Return Me.BadgeIdOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.BadgeIdOperadorField, value) <> true) Then
                Me.BadgeIdOperadorField = value
                Me.RaisePropertyChanged("BadgeIdOperador")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property NombreOperador() As String
        Get
            Return Me.NombreOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NombreOperadorField, value) <> true) Then
                Me.NombreOperadorField = value
                Me.RaisePropertyChanged("NombreOperador")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public Property ApaternoOperador() As String
        Get
            Return Me.ApaternoOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ApaternoOperadorField, value) <> true) Then
                Me.ApaternoOperadorField = value
                Me.RaisePropertyChanged("ApaternoOperador")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public Property AmaternoOperador() As String
        Get
            Return Me.AmaternoOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.AmaternoOperadorField, value) <> true) Then
                Me.AmaternoOperadorField = value
                Me.RaisePropertyChanged("AmaternoOperador")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
    Public Property NumLicOperador() As String
        Get
            Return Me.NumLicOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NumLicOperadorField, value) <> true) Then
                Me.NumLicOperadorField = value
                Me.RaisePropertyChanged("NumLicOperador")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
    Public Property TipoLicOperador() As String
        Get
            Return Me.TipoLicOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.TipoLicOperadorField, value) <> true) Then
                Me.TipoLicOperadorField = value
                Me.RaisePropertyChanged("TipoLicOperador")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Typed as String, so the text is passed on as given without date parsing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
    Public Property FecVenLicOperador() As String
        Get
            Return Me.FecVenLicOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.FecVenLicOperadorField, value) <> true) Then
                Me.FecVenLicOperadorField = value
                Me.RaisePropertyChanged("FecVenLicOperador")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
    Public Property CURPOperador() As String
        Get
            Return Me.CURPOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.CURPOperadorField, value) <> true) Then
                Me.CURPOperadorField = value
                Me.RaisePropertyChanged("CURPOperador")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
    Public Property NSSOperador() As String
        Get
            Return Me.NSSOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NSSOperadorField, value) <> true) Then
                Me.NSSOperadorField = value
                Me.RaisePropertyChanged("NSSOperador")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Birth date is also a plain String. No parsing or validation happens in this class.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
    Public Property FechaNacOperador() As String
        Get
            Return Me.FechaNacOperadorField
        End Get
        Set
            If (Object.ReferenceEquals(Me.FechaNacOperadorField, value) <> true) Then
                Me.FechaNacOperadorField = value
                Me.RaisePropertyChanged("FechaNacOperador")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Tag_RFID is spelled with an underscore, unlike Transporte.TagRFID, so the two produce
    ''' different element names.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
    Public Property Tag_RFID() As String
        Get
            Return Me.Tag_RFIDField
        End Get
        Set
            If (Object.ReferenceEquals(Me.Tag_RFIDField, value) <> true) Then
                Me.Tag_RFIDField = value
                Me.RaisePropertyChanged("Tag_RFID")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One folio with its status, customs and scheduling data. It nests its own Operaciones and
''' FoliosRFC arrays, so a single request can carry one operation at the root and more per folio.
''' NumFolio has no Order and comes first, followed by Order 1 to 19.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="Folios", [Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class Folios
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NumFolioField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private EstadoCALTField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private EstadoRecintoField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RecintoField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RegimenField As String
    
    ''' <summary>
    ''' Integer with no OptionalField. Together with IsRequired on Circuitos, this means a value is
    ''' always written, 0 when unset.
    ''' </summary>
    Private CircuitosField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private TipoTraficoField As String
    
    ''' <summary>
    ''' Declared as System.DateTime while the property uses Date. In Visual Basic these are the same
    ''' type, so no conversion occurs.
    ''' </summary>
    Private FechaCreacionField As System.DateTime
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private BuqueField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ConocimientoField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PedimentoField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FechaArt23Field As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FechaHoraProgramadaField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private DestinoOrigenField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ObservacionesField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ServicioExtraordinarioField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private NumTarjaField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private PatenteAduanalField As String
    
    ''' <summary>
    ''' Per-folio operations. These Operacion objects are distinct from the root
    ''' RequestNotificaArriboTransporte.Operaciones.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private OperacionesField() As Operacion
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FoliosRFCField() As FoliosRFC
    
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property NumFolio() As String
        Get
            Return Me.NumFolioField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NumFolioField, value) <> true) Then
                Me.NumFolioField = value
                Me.RaisePropertyChanged("NumFolio")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public Property EstadoCALT() As String
        Get
            Return Me.EstadoCALTField
        End Get
        Set
            If (Object.ReferenceEquals(Me.EstadoCALTField, value) <> true) Then
                Me.EstadoCALTField = value
                Me.RaisePropertyChanged("EstadoCALT")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public Property EstadoRecinto() As String
        Get
            Return Me.EstadoRecintoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.EstadoRecintoField, value) <> true) Then
                Me.EstadoRecintoField = value
                Me.RaisePropertyChanged("EstadoRecinto")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public Property Recinto() As String
        Get
            Return Me.RecintoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.RecintoField, value) <> true) Then
                Me.RecintoField = value
                Me.RaisePropertyChanged("Recinto")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
    Public Property Regimen() As String
        Get
            Return Me.RegimenField
        End Get
        Set
            If (Object.ReferenceEquals(Me.RegimenField, value) <> true) Then
                Me.RegimenField = value
                Me.RaisePropertyChanged("Regimen")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' IsRequired on an Integer means 0 is sent when Circuitos was never assigned. A reply that
    ''' omits the element throws on deserialization.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
    Public Property Circuitos() As Integer
        Get
            Return Me.CircuitosField
        End Get
        Set
            ' Integer comparison by Equals: assigning 3 when 3 is stored raises nothing, while
            ' assigning 4 raises "Circuitos".
            If (Me.CircuitosField.Equals(value) <> true) Then
                Me.CircuitosField = value
                Me.RaisePropertyChanged("Circuitos")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
    Public Property TipoTrafico() As String
        Get
            Return Me.TipoTraficoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.TipoTraficoField, value) <> true) Then
                Me.TipoTraficoField = value
                Me.RaisePropertyChanged("TipoTrafico")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Required Date, so a Folios created without setting it sends Date's default value.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
    Public Property FechaCreacion() As Date
        Get
            Return Me.FechaCreacionField
        End Get
        Set
            If (Me.FechaCreacionField.Equals(value) <> true) Then
                Me.FechaCreacionField = value
                Me.RaisePropertyChanged("FechaCreacion")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
    Public Property Buque() As String
        Get
            Return Me.BuqueField
        End Get
        Set
            If (Object.ReferenceEquals(Me.BuqueField, value) <> true) Then
                Me.BuqueField = value
                Me.RaisePropertyChanged("Buque")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
    Public Property Conocimiento() As String
        Get
            Return Me.ConocimientoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ConocimientoField, value) <> true) Then
                Me.ConocimientoField = value
                Me.RaisePropertyChanged("Conocimiento")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
    Public Property Pedimento() As String
        Get
            Return Me.PedimentoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.PedimentoField, value) <> true) Then
                Me.PedimentoField = value
                Me.RaisePropertyChanged("Pedimento")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' FechaArt23 and FechaHoraProgramada below are Strings, so date-looking text is forwarded
    ''' unparsed.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
    Public Property FechaArt23() As String
        Get
            Return Me.FechaArt23Field
        End Get
        Set
            If (Object.ReferenceEquals(Me.FechaArt23Field, value) <> true) Then
                Me.FechaArt23Field = value
                Me.RaisePropertyChanged("FechaArt23")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
    Public Property FechaHoraProgramada() As String
        Get
            Return Me.FechaHoraProgramadaField
        End Get
        Set
            If (Object.ReferenceEquals(Me.FechaHoraProgramadaField, value) <> true) Then
                Me.FechaHoraProgramadaField = value
                Me.RaisePropertyChanged("FechaHoraProgramada")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
    Public Property DestinoOrigen() As String
        Get
            Return Me.DestinoOrigenField
        End Get
        Set
            If (Object.ReferenceEquals(Me.DestinoOrigenField, value) <> true) Then
                Me.DestinoOrigenField = value
                Me.RaisePropertyChanged("DestinoOrigen")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
    Public Property Observaciones() As String
        Get
            Return Me.ObservacionesField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ObservacionesField, value) <> true) Then
                Me.ObservacionesField = value
                Me.RaisePropertyChanged("Observaciones")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
    Public Property ServicioExtraordinario() As String
        Get
            Return Me.ServicioExtraordinarioField
        End Get
        Set
            If (Object.ReferenceEquals(Me.ServicioExtraordinarioField, value) <> true) Then
                Me.ServicioExtraordinarioField = value
                Me.RaisePropertyChanged("ServicioExtraordinario")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
    Public Property NumTarja() As String
        Get
            Return Me.NumTarjaField
        End Get
        Set
            If (Object.ReferenceEquals(Me.NumTarjaField, value) <> true) Then
                Me.NumTarjaField = value
                Me.RaisePropertyChanged("NumTarja")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
    Public Property PatenteAduanal() As String
        Get
            Return Me.PatenteAduanalField
        End Get
        Set
            If (Object.ReferenceEquals(Me.PatenteAduanalField, value) <> true) Then
                Me.PatenteAduanalField = value
                Me.RaisePropertyChanged("PatenteAduanal")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' With Order 18 and 19, the two nested arrays are the last elements of a folio.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
    Public Property Operaciones() As Operacion()
        Get
            Return Me.OperacionesField
        End Get
        Set
            ' Only assigning a different array raises PropertyChanged. Replacing elements inside
            ' the current array changes what is serialized but notifies no one.
            If (Object.ReferenceEquals(Me.OperacionesField, value) <> true) Then
                Me.OperacionesField = value
                Me.RaisePropertyChanged("Operaciones")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
    Public Property FoliosRFC() As FoliosRFC()
        Get
            Return Me.FoliosRFCField
        End Get
        Set
            If (Object.ReferenceEquals(Me.FoliosRFCField, value) <> true) Then
                Me.FoliosRFCField = value
                Me.RaisePropertyChanged("FoliosRFC")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Pairs a folio number with a company RFC. Neither member has Order, so Num_Folio is written
''' before RFC_Empresa by name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="FoliosRFC", [Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class FoliosRFC
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' Both fields are optional strings. Nothing values are omitted from the XML because of
    ''' EmitDefaultValue false on the properties.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private Num_FolioField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private RFC_EmpresaField As String
    
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property Num_Folio() As String
        Get
            Return Me.Num_FolioField
        End Get
        Set
            If (Object.ReferenceEquals(Me.Num_FolioField, value) <> true) Then
                Me.Num_FolioField = value
                Me.RaisePropertyChanged("Num_Folio")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property RFC_Empresa() As String
        Get
            Return Me.RFC_EmpresaField
        End Get
        Set
            If (Object.ReferenceEquals(Me.RFC_EmpresaField, value) <> true) Then
                Me.RFC_EmpresaField = value
                Me.RaisePropertyChanged("RFC_Empresa")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Result returned by the service. Codigo and Mensaje have no Order and sort alphabetically, then
''' Fecha (Order 2). Codigo and Fecha are IsRequired, so a reply missing either makes
''' deserialization throw.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="ResponseNotificaArriboTransporte", [Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class ResponseNotificaArriboTransporte
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' Non-optional Integer backing Codigo. The code gives no meaning to particular values.
    ''' </summary>
    Private CodigoField As Integer
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private MensajeField As String
    
    Private FechaField As System.DateTime
    
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set
            Me.extensionDataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because IsRequired is set, Codigo is always present after a successful read. A value of 0
    ''' cannot be told apart from an unset field by this class alone.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property Codigo() As Integer
        Get
            Return Me.CodigoField
        End Get
        Set
            If (Me.CodigoField.Equals(value) <> true) Then
                Me.CodigoField = value
                Me.RaisePropertyChanged("Codigo")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Mensaje may be Nothing when the service omits it, since it is optional and not required.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property Mensaje() As String
        Get
            Return Me.MensajeField
        End Get
        Set
            If (Object.ReferenceEquals(Me.MensajeField, value) <> true) Then
                Me.MensajeField = value
                Me.RaisePropertyChanged("Mensaje")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Fecha is required like Codigo, so it is always filled after deserialization.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
    Public Property Fecha() As Date
        Get
            Return Me.FechaField
        End Get
        Set
            If (Me.FechaField.Equals(value) <> true) Then
                Me.FechaField = value
                Me.RaisePropertyChanged("Fecha")
            End If
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class



''' <summary>
''' Request envelope for the operation. With IsWrapped false, WCF adds no wrapper of its own, so the
''' single body member, written under the name NotificaArriboTransporte, becomes the one child of
''' the SOAP Body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class NotificaArriboTransporteRequest
    
    ''' <summary>
    ''' The Name and Namespace given here set the XML element, independent of the field name Body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="NotificaArriboTransporte", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As demorecinto.wsrecinto.NotificaArriboTransporteRequestBody
    
    ''' <summary>
    ''' Leaves Body Nothing. NotificaArriboTransporte in the client assigns it immediately
    ''' afterward.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter shares the field's name, so Me.Body is needed to assign the field rather than
    ''' the parameter.
    ''' </summary>
    Public Sub New(ByVal Body As demorecinto.wsrecinto.NotificaArriboTransporteRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Contents of the request wrapper element: a single Recinto member holding the payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class NotificaArriboTransporteRequestBody
    
    ''' <summary>
    ''' With EmitDefaultValue false, passing Nothing as Recinto sends an empty
    ''' NotificaArriboTransporte element with no payload inside.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public Recinto As demorecinto.wsrecinto.RequestNotificaArriboTransporte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Recinto As demorecinto.wsrecinto.RequestNotificaArriboTransporte)
        MyBase.New
        Me.Recinto = Recinto
    End Sub
End Class

''' <summary>
''' Reply envelope, unwrapped the same way as the request. Its Body is read from the SOAP Body child
''' named NotificaArriboTransporteResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class NotificaArriboTransporteResponse
    
    ''' <summary>
    ''' The Name and Namespace must match the element the service writes for this member to be
    ''' filled from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="NotificaArriboTransporteResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As demorecinto.wsrecinto.NotificaArriboTransporteResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As demorecinto.wsrecinto.NotificaArriboTransporteResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class NotificaArriboTransporteResponseBody
    
    ''' <summary>
    ''' Stays Nothing when the reply wrapper has no NotificaArriboTransporteResult element, because
    ''' the member is optional.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public NotificaArriboTransporteResult As demorecinto.wsrecinto.ResponseNotificaArriboTransporte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal NotificaArriboTransporteResult As demorecinto.wsrecinto.ResponseNotificaArriboTransporte)
        MyBase.New
        Me.NotificaArriboTransporteResult = NotificaArriboTransporteResult
    End Sub
End Class

''' <summary>
''' Proxy for the recintoSoap contract. ClientBase owns the channel factory and channel, and each
''' instance should be closed, or aborted after a fault, when finished. Every constructor delegates
''' to a ClientBase constructor; they differ only in where the endpoint comes from.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class recintoSoapClient
    Inherits System.ServiceModel.ClientBase(Of demorecinto.wsrecinto.recintoSoap)
    Implements demorecinto.wsrecinto.recintoSoap
    
    ''' <summary>
    ''' Uses the single configured endpoint whose contract is wsrecinto.recintoSoap. ClientBase
    ''' throws if none, or more than one, is configured.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the configured endpoint by name when several exist for the same contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the named endpoint's binding and behaviours but sends to the given address string
    ''' instead of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the endpoint entirely in code, so no configuration entry is needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract method, hidden from IntelliSense by EditorBrowsable
    ''' Advanced. It forwards the message to Channel, which ClientBase creates and opens on first
    ''' access.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function wsrecinto_recintoSoap_NotificaArriboTransporte(ByVal request As demorecinto.wsrecinto.NotificaArriboTransporteRequest) As demorecinto.wsrecinto.NotificaArriboTransporteResponse Implements demorecinto.wsrecinto.recintoSoap.NotificaArriboTransporte
        ' Transport errors, timeouts and SOAP faults propagate from here uncaught. After one, the
        ' channel may be faulted, and this client instance can no longer be used.
        Return MyBase.Channel.NotificaArriboTransporte(request)
    End Function
    
    ''' <summary>
    ''' Convenience entry point: accepts the payload directly and returns the service's result
    ''' object, hiding both message-contract layers.
    ''' </summary>
    Public Function NotificaArriboTransporte(ByVal Recinto As demorecinto.wsrecinto.RequestNotificaArriboTransporte) As demorecinto.wsrecinto.ResponseNotificaArriboTransporte
        Dim inValue As demorecinto.wsrecinto.NotificaArriboTransporteRequest = New demorecinto.wsrecinto.NotificaArriboTransporteRequest()
        ' The Body must be created before Recinto can be set on it, because the parameterless
        ' message constructor leaves Body Nothing.
        inValue.Body = New demorecinto.wsrecinto.NotificaArriboTransporteRequestBody()
        inValue.Body.Recinto = Recinto
        ' Casting Me to recintoSoap calls the interface member, which this class implements
        ' through wsrecinto_recintoSoap_NotificaArriboTransporte. The public method here has a
        ' different signature and cannot be the one called.
        Dim retVal As demorecinto.wsrecinto.NotificaArriboTransporteResponse = CType(Me,demorecinto.wsrecinto.recintoSoap).NotificaArriboTransporte(inValue)
        ' Returns Nothing when the reply carried no result element.
        Return retVal.Body.NotificaArriboTransporteResult
    End Function
End Class

''' <summary>
''' ConfigurationName is the string that endpoint entries in configuration must name as their
''' contract for the client constructors to find them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="wsrecinto.recintoSoap")>  _
Public Interface recintoSoap
    
    ''' <summary>
    ''' The Action value is sent as the SOAP action of the request. ReplyAction "*" means the
    ''' reply's action header is not checked.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/NotificaArriboTransporte", ReplyAction:="*")>  _
    Function NotificaArriboTransporte(ByVal request As demorecinto.wsrecinto.NotificaArriboTransporteRequest) As demorecinto.wsrecinto.NotificaArriboTransporteResponse
End Interface
