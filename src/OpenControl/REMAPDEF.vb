' Holds one REMAPDEF record for XML exchange in urn:OPENcontrol. The record has paired
' PhysAddr/PhysBit and LogicAddr/LogicBit values, a var type and mode, rise and fall times, a
' value, an IO message id and class, and current physical and logical values. XmlSerializer writes
' the thirteen elements in Order 0 to 12. Every setter assigns its value and raises
' PropertyChanged without validating or deriving anything, so the current values change only when
' a caller sets them.
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace OpenControl

''' <summary>
''' XmlType gives no name here, so the XML type takes the class name REMAPDEF.
''' </summary>
<Serializable(),  _
 GeneratedCode("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThrough(),  _
 DesignerCategory("code"),  _
 XmlType(Namespace:="urn:OPENcontrol")>  _
Public Class REMAPDEF
    Inherits Object
    Implements INotifyPropertyChanged
    
    Private varTypeField As Byte
    
    ''' <summary>
    ''' Address fields are UShort (0 to 65535) and bit fields are Byte (0 to 255), and nothing
    ''' limits a bit field to a position within the addressed word.
    ''' </summary>
    Private physAddrField As UShort
    
    Private physBitField As Byte
    
    Private logicAddrField As UShort
    
    Private logicBitField As Byte
    
    Private modeField As Byte
    
    ''' <summary>
    ''' RiseTime and FallTime are plain UInteger counts; their unit is not set here, and no relation
    ''' between them is enforced.
    ''' </summary>
    Private riseTimeField As UInteger
    
    Private fallTimeField As UInteger
    
    Private valueField As UInteger
    
    Private iOMsgIdField As UInteger
    
    Private iOClassField As Byte
    
    Private currPhysValueField As UInteger
    
    Private currLogicValueField As UInteger
    
    <XmlElement(Order:=0)>  _
    Public Property VarType() As Byte
        Get
            Return Me.varTypeField
        End Get
        Set
            Me.varTypeField = value
            Me.RaisePropertyChanged("VarType")
        End Set
    End Property
    
    <XmlElement(Order:=1)>  _
    Public Property PhysAddr() As UShort
        Get
            Return Me.physAddrField
        End Get
        Set
            Me.physAddrField = value
            Me.RaisePropertyChanged("PhysAddr")
        End Set
    End Property
    
    <XmlElement(Order:=2)>  _
    Public Property PhysBit() As Byte
        Get
            Return Me.physBitField
        End Get
        Set
            Me.physBitField = value
            Me.RaisePropertyChanged("PhysBit")
        End Set
    End Property
    
    <XmlElement(Order:=3)>  _
    Public Property LogicAddr() As UShort
        Get
            Return Me.logicAddrField
        End Get
        Set
            Me.logicAddrField = value
            Me.RaisePropertyChanged("LogicAddr")
        End Set
    End Property
    
    <XmlElement(Order:=4)>  _
    Public Property LogicBit() As Byte
        Get
            Return Me.logicBitField
        End Get
        Set
            Me.logicBitField = value
            Me.RaisePropertyChanged("LogicBit")
        End Set
    End Property
    
    <XmlElement(Order:=5)>  _
    Public Property Mode() As Byte
        Get
            Return Me.modeField
        End Get
        Set
            Me.modeField = value
            Me.RaisePropertyChanged("Mode")
        End Set
    End Property
    
    <XmlElement(Order:=6)>  _
    Public Property RiseTime() As UInteger
        Get
            Return Me.riseTimeField
        End Get
        Set
            Me.riseTimeField = value
            Me.RaisePropertyChanged("RiseTime")
        End Set
    End Property
    
    <XmlElement(Order:=7)>  _
    Public Property FallTime() As UInteger
        Get
            Return Me.fallTimeField
        End Get
        Set
            Me.fallTimeField = value
            Me.RaisePropertyChanged("FallTime")
        End Set
    End Property
    
    <XmlElement(Order:=8)>  _
    Public Property Value() As UInteger
        Get
            Return Me.valueField
        End Get
        Set
            ' Inside this setter, value is the implicit setter parameter, which shadows the Value
            ' property of the same name; the event string is still Value.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
    
    <XmlElement(Order:=9)>  _
    Public Property IOMsgId() As UInteger
        Get
            Return Me.iOMsgIdField
        End Get
        Set
            Me.iOMsgIdField = value
            Me.RaisePropertyChanged("IOMsgId")
        End Set
    End Property
    
    <XmlElement(Order:=10)>  _
    Public Property IOClass() As Byte
        Get
            Return Me.iOClassField
        End Get
        Set
            Me.iOClassField = value
            Me.RaisePropertyChanged("IOClass")
        End Set
    End Property
    
    ''' <summary>
    ''' The current physical and logical values are stored independently, so setting CurrPhysValue
    ''' does not recompute CurrLogicValue.
    ''' </summary>
    <XmlElement(Order:=11)>  _
    Public Property CurrPhysValue() As UInteger
        Get
            Return Me.currPhysValueField
        End Get
        Set
            Me.currPhysValueField = value
            Me.RaisePropertyChanged("CurrPhysValue")
        End Set
    End Property
    
    <XmlElement(Order:=12)>  _
    Public Property CurrLogicValue() As UInteger
        Get
            Return Me.currLogicValueField
        End Get
        Set
            Me.currLogicValueField = value
            Me.RaisePropertyChanged("CurrLogicValue")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each field set raises its own event, so a full update of all thirteen properties sends
    ''' thirteen notifications.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
