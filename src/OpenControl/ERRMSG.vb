' Holds up to four text messages as one XML record in the urn:OPENcontrol namespace, under the
' type name ERR-MSG. Each property setter stores its value and then calls RaisePropertyChanged
' with the property's name, so bound listeners see every assignment. The Order values fix the
' element sequence as Msg1 to Msg4.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", TypeName:="ERR-MSG")>
    <Serializable()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Diagnostics.DebuggerStepThrough()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    Public Class ERRMSG
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private msg1Field As String

        Private msg2Field As String

        Private msg3Field As String

        Private msg4Field As String

        ''' <summary>
        ''' IsNullable makes a Nothing message serialize as an element marked xsi:nil instead of
        ''' leaving it out, so all four elements always appear. XmlSerializer requires Order on
        ''' every element once any member uses it, so a new property needs the next Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>
        Public Property Msg1() As String
            Get
                Return Me.msg1Field
            End Get
            Set
                Me.msg1Field = Value
                ' No equality check comes first, so assigning the same text again still raises the
                ' event.
                Me.RaisePropertyChanged("Msg1")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)>
        Public Property Msg2() As String
            Get
                Return Me.msg2Field
            End Get
            Set
                Me.msg2Field = Value
                Me.RaisePropertyChanged("Msg2")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)>
        Public Property Msg3() As String
            Get
                Return Me.msg3Field
            End Get
            Set
                Me.msg3Field = Value
                Me.RaisePropertyChanged("Msg3")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)>
        Public Property Msg4() As String
            Get
                Return Me.msg4Field
            End Get
            Set
                Me.msg4Field = Value
                Me.RaisePropertyChanged("Msg4")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name passed must match the property name exactly, case included, or bound listeners
        ''' will not refresh. RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
