' Holds Code, Process, Index and Len as unsigned 16-bit values, with a Text string last, all
' written by XmlSerializer as ordered elements in the urn:OPENcontrol namespace. Each setter
' stores its value and then raises PropertyChanged with the property's name. Len and Text are set
' independently, and nothing compares them: a Len of 10 with a Text of "abc" is kept exactly as
' assigned.
Option Strict On
Option Explicit On


Namespace OpenControl
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:OPENcontrol")> _
    Partial Public Class WriteVarText
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codeField As UShort
        
        Private processField As UShort
        
        Private indexField As UShort
        
        Private lenField As UShort
        
        Private textField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property Code() As UShort
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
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
        
        ''' <summary>
        ''' Inside this class, an unqualified Len refers to this property rather than the Visual
        ''' Basic Len function, so string lengths here need the function's qualified name or
        ''' Text.Length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property Len() As UShort
            Get
                Return Me.lenField
            End Get
            Set
                Me.lenField = value
                Me.RaisePropertyChanged("Len")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places Text after Len. Because of IsNullable, a Text of Nothing becomes an
        ''' element with xsi:nil="true" rather than being omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)> _
        Public Property Text() As String
            Get
                Return Me.textField
            End Get
            Set
                ' The setter keeps the string as given, with no trimming or length check against
                ' Len.
                Me.textField = value
                Me.RaisePropertyChanged("Text")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
