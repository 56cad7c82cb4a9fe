' Carries one log message for XML exchange as MSG-LOGS in urn:OPENcontrol. It starts with the same
' boot, time and sequence header as the anomaly and error messages, followed by Code-Log, Err-info
' and raw text bytes, in Order 0 to 5. Each setter assigns its value and then raises
' PropertyChanged, and nothing is validated.
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace OpenControl

<Serializable(),  _
 GeneratedCode("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThrough(),  _
 DesignerCategory("code"),  _
 XmlType("MSG-LOGS", Namespace:="urn:OPENcontrol")>  _
Public Class MSGLOGS
    Inherits Object
    Implements INotifyPropertyChanged
    
    Private bootIDField As UInteger
    
    ''' <summary>
    ''' The timestamp is shared by reference with any other holder of the same SYSTEMTIMECNDEX, and
    ''' a null value is left out of the XML.
    ''' </summary>
    Private systemTimeField As SYSTEMTIMECNDEX
    
    Private unIdSeqField As UInteger
    
    Private codeLogField As UInteger
    
    Private errinfoField As UInteger
    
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
    ''' The XML names Code-Log and Err-info come from these attributes, not from the property names,
    ''' so both properties can be renamed in code without changing the document.
    ''' </summary>
    <XmlElement("Code-Log", Order:=3)>  _
    Public Property CodeLog() As UInteger
        Get
            Return Me.codeLogField
        End Get
        Set
            Me.codeLogField = value
            Me.RaisePropertyChanged("CodeLog")
        End Set
    End Property
    
    <XmlElement("Err-info", Order:=4)>  _
    Public Property Errinfo() As UInteger
        Get
            Return Me.errinfoField
        End Get
        Set
            Me.errinfoField = value
            Me.RaisePropertyChanged("Errinfo")
        End Set
    End Property
    
    ''' <summary>
    ''' FormatTxt holds bytes, not text, so decoding is up to the reader; null is written as
    ''' xsi:nil.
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
    
    ''' <summary>
    ''' The string passed here must match the property name exactly, or bound consumers will not
    ''' refresh.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
