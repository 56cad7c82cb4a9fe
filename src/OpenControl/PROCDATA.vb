' Holds three UShort state codes, Mode, Status and SubStatus, as an XML record in the
' urn:OPENcontrol namespace under the class name. The codes are stored exactly as set, with no
' checks between them. Each setter raises PropertyChanged after storing, and Order fixes their XML
' sequence.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>
    <Serializable()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Diagnostics.DebuggerStepThrough()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    Public Class PROCDATA
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private modeField As UShort

        Private statusField As UShort

        Private subStatusField As UShort

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property Mode() As UShort
            Get
                Return Me.modeField
            End Get
            Set
                Me.modeField = Value
                Me.RaisePropertyChanged("Mode")
            End Set
        End Property

        ''' <summary>
        ''' Status and SubStatus are separate properties, so setting both raises two events. A
        ''' listener can see the new Status alongside the old SubStatus in between.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property Status() As UShort
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = Value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property SubStatus() As UShort
            Get
                Return Me.subStatusField
            End Get
            Set
                Me.subStatusField = Value
                Me.RaisePropertyChanged("SubStatus")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called only after the field is assigned, so a handler reading the property sees the new
        ''' value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
