' Describes one item by a numeric ID, a numeric Type and a Name, as an XML record in the
' urn:OPENcontrol namespace under the class name. Each setter stores the value and raises
' PropertyChanged. Order puts ID, Type and Name in that sequence.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>
    <Serializable()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Diagnostics.DebuggerStepThrough()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    Public Class MONCUSTOMEVENTINFO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private idField As UShort

        Private typeField As UShort

        Private nameField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property ID() As UShort
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property

        ''' <summary>
        ''' Both numeric members are UShort, so they accept 0..65535, and no value is checked
        ''' against any list here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property Type() As UShort
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = Value
                Me.RaisePropertyChanged("Type")
            End Set
        End Property

        ''' <summary>
        ''' A Nothing Name is written as xsi:nil, while an empty string is written as an empty
        ''' element without nil. The two cases therefore stay distinct after a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = Value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
