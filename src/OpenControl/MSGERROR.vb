' Carries one error message for XML exchange as MSG-ERROR in urn:OPENcontrol. It has the same
' BootID, SystemTime, UnIdSeq and Code-Err header as MSG-ANOMALY, but has Process, Comando and
' SubCom where that type has Linea. XmlSerializer writes all eight elements in Order 0 to 7. Each
' setter assigns its value and then raises PropertyChanged, with no range checks.
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace OpenControl

<Serializable(),  _
 GeneratedCode("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThrough(),  _
 DesignerCategory("code"),  _
 XmlType("MSG-ERROR", Namespace:="urn:OPENcontrol")>  _
Public Class MSGERROR
    Inherits Object
    Implements INotifyPropertyChanged
    
    Private bootIDField As UInteger
    
    ''' <summary>
    ''' A null SystemTime is left out of the XML rather than written as an empty element.
    ''' </summary>
    Private systemTimeField As SYSTEMTIMECNDEX
    
    Private unIdSeqField As UInteger
    
    Private codeErrField As UInteger
    
    ''' <summary>
    ''' Process is a Short, so it holds -32768 to 32767 and is written as xs:short.
    ''' </summary>
    Private processField As Short
    
    ''' <summary>
    ''' The SByte fields hold -128 to 127, so a value such as 200 cannot be stored; converting it
    ''' with CSByte under default overflow checking throws OverflowException.
    ''' </summary>
    Private comandoField As SByte
    
    Private subComField As SByte
    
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
    ''' This is serialized under the element name Code-Err, the same name MSG-ANOMALY uses.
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
    Public Property Process() As Short
        Get
            Return Me.processField
        End Get
        Set
            Me.processField = value
            Me.RaisePropertyChanged("Process")
        End Set
    End Property
    
    <XmlElement(Order:=5)>  _
    Public Property Comando() As SByte
        Get
            Return Me.comandoField
        End Get
        Set
            Me.comandoField = value
            Me.RaisePropertyChanged("Comando")
        End Set
    End Property
    
    <XmlElement(Order:=6)>  _
    Public Property SubCom() As SByte
        Get
            Return Me.subComField
        End Get
        Set
            Me.subComField = value
            Me.RaisePropertyChanged("SubCom")
        End Set
    End Property
    
    ''' <summary>
    ''' These raw bytes are written as base64, and null produces an xsi:nil element.
    ''' </summary>
    <XmlElement(DataType:="base64Binary", IsNullable:=true, Order:=7)>  _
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
        ' Handlers run synchronously inside the setter, after the field already holds the new
        ' value.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
