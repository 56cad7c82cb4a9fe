' Groups one UShort and five UInteger counters into an XML record in the urn:OPENcontrol
' namespace, serialized under the class name because no TypeName is given. The fields are
' independent: no member reads another. Every setter stores the value and then raises
' PropertyChanged named after its property. Order numbers 0 through 5 fix the element sequence as
' ppActNum, MainActBlk, then Sbr1ActBlk to Sbr4ActBlk.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>
    <Serializable()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Diagnostics.DebuggerStepThrough()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    Public Class GETBLKNUMDATA
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' UShort limits this to 0..65535. A larger number in incoming XML makes deserialization
        ''' fail instead of wrapping.
        ''' </summary>
        Private ppActNumField As UShort

        Private mainActBlkField As UInteger

        Private sbr1ActBlkField As UInteger

        Private sbr2ActBlkField As UInteger

        Private sbr3ActBlkField As UInteger

        Private sbr4ActBlkField As UInteger

        ''' <summary>
        ''' XmlSerializer uses the member name as the element name, lower-case first letter
        ''' included. Renaming this property therefore changes the XML element and breaks documents
        ''' already written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property ppActNum() As UShort
            Get
                Return Me.ppActNumField
            End Get
            Set
                Me.ppActNumField = Value
                ' This string must stay identical to the property name, including its lower-case
                ' first letter, for bindings to match it.
                Me.RaisePropertyChanged("ppActNum")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property MainActBlk() As UInteger
            Get
                Return Me.mainActBlkField
            End Get
            Set
                Me.mainActBlkField = Value
                Me.RaisePropertyChanged("MainActBlk")
            End Set
        End Property

        ''' <summary>
        ''' The four Sbr properties differ only in name, field and Order. Adding a fifth would need
        ''' Order 6 and its own backing field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property Sbr1ActBlk() As UInteger
            Get
                Return Me.sbr1ActBlkField
            End Get
            Set
                Me.sbr1ActBlkField = Value
                Me.RaisePropertyChanged("Sbr1ActBlk")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property Sbr2ActBlk() As UInteger
            Get
                Return Me.sbr2ActBlkField
            End Get
            Set
                Me.sbr2ActBlkField = Value
                Me.RaisePropertyChanged("Sbr2ActBlk")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>
        Public Property Sbr3ActBlk() As UInteger
            Get
                Return Me.sbr3ActBlkField
            End Get
            Set
                Me.sbr3ActBlkField = Value
                Me.RaisePropertyChanged("Sbr3ActBlk")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>
        Public Property Sbr4ActBlk() As UInteger
            Get
                Return Me.sbr4ActBlkField
            End Get
            Set
                Me.sbr4ActBlkField = Value
                Me.RaisePropertyChanged("Sbr4ActBlk")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Handlers run synchronously on the thread that set the property, before the setter
        ''' returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
