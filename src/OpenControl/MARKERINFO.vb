' Holds one marker record for XML exchange under the type MARKER-INFO in the urn:OPENcontrol
' namespace, and each setter stores its value and then raises PropertyChanged. XmlSerializer
' writes the elements in the fixed Order 0 to 5, so changing an Order value changes the XML. No
' setter validates a value or relates one value to another.
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace OpenControl

<Serializable(),  _
 GeneratedCode("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThrough(),  _
 DesignerCategory("code"),  _
 XmlType("MARKER-INFO", Namespace:="urn:OPENcontrol")>  _
Public Class MARKERINFO
    Inherits Object
    Implements INotifyPropertyChanged
    
    Private numberField As Short
    
    ''' <summary>
    ''' Nothing ties the lengths of the four arrays together, so callers that pair entries by index
    ''' must check the lengths themselves.
    ''' </summary>
    Private lineNumField() As UInteger
    
    Private numBlksField() As UInteger
    
    ''' <summary>
    ''' This is a jagged array: each inner Byte() becomes one base64 item, and inner arrays may
    ''' differ in length.
    ''' </summary>
    Private markerNameField()() As Byte
    
    Private pPnameField()() As Byte
    
    Private breakValField As UInteger
    
    <XmlElement(Order:=0)>  _
    Public Property Number() As Short
        Get
            Return Me.numberField
        End Get
        Set
            Me.numberField = value
            Me.RaisePropertyChanged("Number")
        End Set
    End Property
    
    ''' <summary>
    ''' A null array is written with xsi:nil, while an empty array is written as an element with no
    ''' item children.
    ''' </summary>
    <XmlArray(IsNullable:=true, Order:=1),  _
     XmlArrayItem("item", IsNullable:=false)>  _
    Public Property LineNum() As UInteger()
        Get
            Return Me.lineNumField
        End Get
        Set
            ' Only replacing the whole array raises the event; writing into an element of the
            ' returned array changes it with no notification.
            Me.lineNumField = value
            Me.RaisePropertyChanged("LineNum")
        End Set
    End Property
    
    <XmlArray(IsNullable:=true, Order:=2),  _
     XmlArrayItem("item", IsNullable:=false)>  _
    Public Property NumBlks() As UInteger()
        Get
            Return Me.numBlksField
        End Get
        Set
            Me.numBlksField = value
            Me.RaisePropertyChanged("NumBlks")
        End Set
    End Property
    
    <XmlArray(IsNullable:=true, Order:=3),  _
     XmlArrayItem("item", DataType:="base64Binary", IsNullable:=false)>  _
    Public Property MarkerName() As Byte()()
        Get
            Return Me.markerNameField
        End Get
        Set
            Me.markerNameField = value
            Me.RaisePropertyChanged("MarkerName")
        End Set
    End Property
    
    <XmlArray(IsNullable:=true, Order:=4),  _
     XmlArrayItem("item", DataType:="base64Binary", IsNullable:=false)>  _
    Public Property PPname() As Byte()()
        Get
            Return Me.pPnameField
        End Get
        Set
            Me.pPnameField = value
            Me.RaisePropertyChanged("PPname")
        End Set
    End Property
    
    <XmlElement(Order:=5)>  _
    Public Property breakVal() As UInteger
        Get
            Return Me.breakValField
        End Get
        Set
            Me.breakValField = value
            Me.RaisePropertyChanged("breakVal")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The event fires after every assignment, even when the value is unchanged, and RaiseEvent
    ''' does nothing when no handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
