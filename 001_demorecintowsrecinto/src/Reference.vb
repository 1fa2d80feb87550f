Option Strict On
Option Explicit On

Imports System.Runtime.Serialization


''' <summary>
''' Request sent to the service when a truck arrives. The elements go out as Operaciones, Folio,
''' Camion, Chofer. Operaciones has no Order, so it sorts ahead of every ordered member. Any
''' member left Nothing is left out of the XML entirely. Element names, order and required flags
''' come from the service's contract, so changing them changes the wire format the service must
''' accept.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="RequestNotificaArriboTransporte", [Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class RequestNotificaArriboTransporte
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' NonSerialized keeps this bag out of binary serialization. DataContractSerializer stores
    ''' elements it does not recognise here and writes them back out, so an instance received
    ''' and sent again keeps that unknown data.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    ''' <summary>
    ''' OptionalField lets binary deserialization accept a stream without this field, leaving it
    ''' Nothing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private OperacionesField As Operacion
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private FolioField() As Folios
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private CamionField As Transporte
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ChoferField As Operador
    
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
    ''' EmitDefaultValue false means that when this is Nothing no element is written at all,
    ''' rather than an empty or nil one. On reading, a missing element leaves the property
    ''' Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property Operaciones() As Operacion
        Get
            Return Me.OperacionesField
        End Get
        Set
            ' A change is detected by reference. Assigning the same instance raises nothing,
            ' and any other instance is reported even if its contents are equal.
            If (Object.ReferenceEquals(Me.OperacionesField, value) <> true) Then
                Me.OperacionesField = value
                Me.RaisePropertyChanged("Operaciones")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The array is compared by reference, so changing its elements in place raises no
    ''' PropertyChanged. Assign a new array to have the change reported. Only Nothing is
    ''' omitted; an empty array is still written as an empty element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public Property Folio() As Folios()
        Get
            Return Me.FolioField
        End Get
        Set
            If (Object.ReferenceEquals(Me.FolioField, value) <> true) Then
                Me.FolioField = value
                Me.RaisePropertyChanged("Folio")
            End If
        End Set
    End Property
    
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
    ''' Raised synchronously from the setters, after the field already holds the new value, so
    ''' handlers read the updated property.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The name passed must match the property name exactly, because listeners use it to decide
    ''' which value to re-read. RaiseEvent does nothing when no handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


''' <summary>
''' Access operation at the gate. Element order is FechaHoraAcceso, then PuertaAcceso, both
''' without Order and so sorted by name. After them come IdOperacion at Order 2 through
''' EstadoRecinto at 17. No member uses Order 1; only relative order counts, so the gap changes
''' nothing. NumEconomico, PlacaCamion, TagRFID, NumPoliza, FecVenPol and Propietario also exist
''' on Transporte. The two sets are separate values, and nothing here keeps them equal.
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
    ''' As a Date this always has a value. If it is never set, it holds Date.MinValue
    ''' (0001-01-01 00:00), and that is what gets sent.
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
    ''' IsRequired makes deserialization throw when a message lacks this element. Being a value
    ''' type, it is always written and never omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property FechaHoraAcceso() As Date
        Get
            Return Me.FechaHoraAccesoField
        End Get
        Set
            ' Date equality compares ticks only. Assigning the same instant with a different
            ' Kind raises no event and keeps the stored Kind.
            If (Me.FechaHoraAccesoField.Equals(value) <> true) Then
                Me.FechaHoraAccesoField = value
                Me.RaisePropertyChanged("FechaHoraAcceso")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This shares the unordered group with FechaHoraAcceso, sorted by name. Renaming either
    ''' property changes its element name and can swap their positions.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
    Public Property PuertaAcceso() As String
        Get
            Return Me.PuertaAccesoField
        End Get
        Set
            If (Object.ReferenceEquals(Me.PuertaAccesoField, value) <> true) Then
                Me.PuertaAccesoField = value
                Me.RaisePropertyChanged("PuertaAcceso")
            End If
        End Set
    End Property
    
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
    ''' Required like FechaHoraAcceso. A policy expiry that is never set goes out as
    ''' Date.MinValue instead of being omitted.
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
    ''' Unlike FecVenPol, the licence expiry is plain text. No format is checked here, so
    ''' whatever string is set is sent as is.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


''' <summary>
''' Vehicle details of the truck. NumEconomico, PlacaCamion and TagRFID have no Order and are
''' written first in alphabetical order. NumPoliza follows at Order 3, and so on up to
''' TipoCamion at 15.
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
    ''' Like the other Date fields, this holds Date.MinValue until set, and that value is sent.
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
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private AñoField As String
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ColorField As String
    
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
    ''' This is one of the three unordered members. Giving it an Order would move it after the
    ''' group that has none and change the element sequence.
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
    ''' Required and always written. Deserializing a message without this element throws.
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
    ''' Num_Motor at Order 11 and NumMotor at Order 14 are distinct elements backed by distinct
    ''' fields. Setting one leaves the other Nothing, and the one left Nothing is omitted from
    ''' the XML.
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
    ''' The property name becomes the element name, ñ included. It has to match the service's
    ''' contract exactly as spelled.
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
    
    ''' <summary>
    ''' This is separate from Num_Motor; see the note there.
    ''' </summary>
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
