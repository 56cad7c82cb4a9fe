' Holds four unsigned 16-bit values, Code, Process, Index and Size, which XmlSerializer reads and
' writes as child elements in the urn:OPENcontrol namespace, in that fixed order. Each setter
' stores its value in the matching private field and then raises PropertyChanged with the
' property's name, so any bound listener sees each assignment. No rule links the fields to each
' other, and any value from 0 to 65535 is accepted.
Option Strict On
Option Explicit On


Namespace OpenControl
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:OPENcontrol")> _
    Partial Public Class ReadVarText
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codeField As UShort
        
        Private processField As UShort
        
        Private indexField As UShort
        
        Private sizeField As UShort
        
        ''' <summary>
        ''' Orders 0 to 3 fix the element sequence for both reading and writing. Once one member has
        ''' an Order, XmlSerializer requires an Order on every element member, so a new property
        ''' needs one as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property Code() As UShort
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                ' This fires on every assignment, even when the value does not change, so setting
                ' Code to 5 twice sends two notifications.
                Me.RaisePropertyChanged("Code")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Process() As UShort
            Get
                Return Me.processField
            End Get
            Set
                Me.processField = value
                Me.RaisePropertyChanged("Process")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property Index() As UShort
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
                Me.RaisePropertyChanged("Index")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property Size() As UShort
            Get
                Return Me.sizeField
            End Get
            Set
                Me.sizeField = value
                Me.RaisePropertyChanged("Size")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. The sender is this instance,
            ' and the event argument carries the name the setter passed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
