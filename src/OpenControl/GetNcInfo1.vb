' Defines an XML-serializable object in the urn:OPENcontrol namespace that carries one process
' number as an unsignedShort element and raises PropertyChanged each time that number is assigned.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl

    ''' <summary>
    ''' Same shape as GetNcInfo2, but it relies on the implicit parameterless constructor that
    ''' XmlSerializer needs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class GetNcInfo1
        Implements System.ComponentModel.INotifyPropertyChanged

        Private procNumField As System.UInt16

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property ProcNum() As System.UInt16
            Get
                Return Me.procNumField
            End Get
            Set(value As System.UInt16)
                Me.procNumField = value
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The parameter omits ByVal, which Visual Basic assumes anyway, so this behaves like the
        ''' same method in the other classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
