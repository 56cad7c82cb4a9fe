' Holds one emergency message record: identifiers, a nested SYSTEMTIMECNDEX value, error and
' process codes, and a raw byte payload. It is serialized as MSG-EMERGENCY in the urn:OPENcontrol
' namespace. Two properties have explicit hyphenated element names, so their XML names differ from
' their property names. Each setter stores the value and raises PropertyChanged, and Order values
' 0 through 6 fix the element sequence.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", TypeName:="MSG-EMERGENCY")>
    <Serializable()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Diagnostics.DebuggerStepThrough()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    Public Class MSGEMERGENCY
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private bootIDField As UInteger

        ''' <summary>
        ''' Only assigning a whole new SystemTime raises PropertyChanged here. Changes made inside
        ''' that value are not reported by this class.
        ''' </summary>
        Private systemTimeField As SYSTEMTIMECNDEX

        Private unIdSeqField As UInteger

        Private codeErrField As UInteger

        ''' <summary>
        ''' Process and ProcErr are signed Short, unlike the unsigned fields above. They accept
        ''' -32768..32767, and negative values round-trip.
        ''' </summary>
        Private processField As Short

        Private procErrField As Short

        Private formatTxtField() As Byte

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property BootID() As UInteger
            Get
                Return Me.bootIDField
            End Get
            Set
                Me.bootIDField = Value
                Me.RaisePropertyChanged("BootID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property SystemTime() As SYSTEMTIMECNDEX
            Get
                Return Me.systemTimeField
            End Get
            Set
                Me.systemTimeField = Value
                Me.RaisePropertyChanged("SystemTime")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property UnIdSeq() As UInteger
            Get
                Return Me.unIdSeqField
            End Get
            Set
                Me.unIdSeqField = Value
                Me.RaisePropertyChanged("UnIdSeq")
            End Set
        End Property

        ''' <summary>
        ''' The element is named Code-Err because a hyphen cannot appear in a Visual Basic
        ''' identifier. Renaming the property leaves the XML unchanged, but editing this string
        ''' breaks existing documents.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Code-Err", Order:=3)>
        Public Property CodeErr() As UInteger
            Get
                Return Me.codeErrField
            End Get
            Set
                Me.codeErrField = Value
                Me.RaisePropertyChanged("CodeErr")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>
        Public Property Process() As Short
            Get
                Return Me.processField
            End Get
            Set
                Me.processField = Value
                Me.RaisePropertyChanged("Process")
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as CodeErr: the XML element is Proc-Err while the property and its
        ''' notification name are ProcErr.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Proc-Err", Order:=5)>
        Public Property ProcErr() As Short
            Get
                Return Me.procErrField
            End Get
            Set
                Me.procErrField = Value
                Me.RaisePropertyChanged("ProcErr")
            End Set
        End Property

        ''' <summary>
        ''' The bytes are written as base64 text. With IsNullable, a Nothing array appears as
        ''' xsi:nil, while an empty array gives an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=True, Order:=6)>
        Public Property FormatTxt() As Byte()
            Get
                ' Returns the stored array itself, so a caller that changes its elements alters
                ' this object's data without raising PropertyChanged.
                Return Me.formatTxtField
            End Get
            Set
                Me.formatTxtField = Value
                Me.RaisePropertyChanged("FormatTxt")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
