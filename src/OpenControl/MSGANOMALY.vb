' Carries one anomaly message for XML exchange as MSG-ANOMALY in urn:OPENcontrol: boot and
' sequence identifiers, a timestamp object, an error code, a Linea value and raw text bytes,
' written in Order 0 to 5. Each setter assigns its value and then raises PropertyChanged, with no
' checks.
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace OpenControl

<Serializable(),  _
 GeneratedCode("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThrough(),  _
 DesignerCategory("code"),  _
 XmlType("MSG-ANOMALY", Namespace:="urn:OPENcontrol")>  _
Public Class MSGANOMALY
    Inherits Object
    Implements INotifyPropertyChanged
    
    Private bootIDField As UInteger
    
    ''' <summary>
    ''' The timestamp is held by reference, so two messages given the same SYSTEMTIMECNDEX share it;
    ''' edits to its fields raise PropertyChanged on the time object, not on this message, and a
    ''' null value is left out of the XML.
    ''' </summary>
    Private systemTimeField As SYSTEMTIMECNDEX
    
    Private unIdSeqField As UInteger
    
    Private codeErrField As UInteger
    
    Private lineaField As UInteger
    
    Private formatTxtField() As Byte
    
    <XmlElement(Order:=0)>  _
    Public Property BootID() As UInteger
        Get
            Return Me.bootIDField
        End Get
        Set
            Me.bootIDField = value
            Me.RaisePropertyChanged("BootID")
        End Set
    End Property
    
    <XmlElement(Order:=1)>  _
    Public Property SystemTime() As SYSTEMTIMECNDEX
        Get
            Return Me.systemTimeField
        End Get
        Set
            Me.systemTimeField = value
            Me.RaisePropertyChanged("SystemTime")
        End Set
    End Property
    
    <XmlElement(Order:=2)>  _
    Public Property UnIdSeq() As UInteger
        Get
            Return Me.unIdSeqField
        End Get
        Set
            Me.unIdSeqField = value
            Me.RaisePropertyChanged("UnIdSeq")
        End Set
    End Property
    
    ''' <summary>
    ''' The element name Code-Err replaces the property name in the XML, so renaming the property
    ''' does not change the document.
    ''' </summary>
    <XmlElement("Code-Err", Order:=3)>  _
    Public Property CodeErr() As UInteger
        Get
            Return Me.codeErrField
        End Get
        Set
            Me.codeErrField = value
            Me.RaisePropertyChanged("CodeErr")
        End Set
    End Property
    
    <XmlElement(Order:=4)>  _
    Public Property Linea() As UInteger
        Get
            Return Me.lineaField
        End Get
        Set
            Me.lineaField = value
            Me.RaisePropertyChanged("Linea")
        End Set
    End Property
    
    ''' <summary>
    ''' These are raw bytes rather than a string, so the text encoding is left to callers; null is
    ''' written as an xsi:nil element instead of being omitted.
    ''' </summary>
    <XmlElement(DataType:="base64Binary", IsNullable:=true, Order:=5)>  _
    Public Property FormatTxt() As Byte()
        Get
            Return Me.formatTxtField
        End Get
        Set
            Me.formatTxtField = value
            Me.RaisePropertyChanged("FormatTxt")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
