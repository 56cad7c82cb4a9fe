' Defines two XML-serializable bodies in the urn:OPENcontrol namespace. The first holds a Process
' number, a Mode number and a path string; the second holds retval, an ErrString byte array and
' two error codes. Every property follows one pattern: store into the backing field, then call
' RaisePropertyChanged with the property name. Because of this, assignments reach listeners,
' including those made by XmlSerializer while reading. Element order is fixed by the Order values,
' 0 to 2 in the first type and 0 to 3 in the second.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class ManagePartProgram
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private processField As System.UInt16
        
        Private modeField As System.UInt16
        
        Private pPPathField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Process() As System.UInt16
            Get
                Return Me.processField
            End Get
            Set
                Me.processField = value
                Me.RaisePropertyChanged("Process")
            End Set
        End Property
        
        ''' <summary>
        ''' Mode is a bare UInt16, and nothing here limits it to particular values, so any number
        ''' from 0 to 65535 is serialized as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Mode() As System.UInt16
            Get
                Return Me.modeField
            End Get
            Set
                Me.modeField = value
                Me.RaisePropertyChanged("Mode")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true writes a Nothing path as a nil element and reads such an element back
        ''' as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property PPPath() As String
            Get
                Return Me.pPPathField
            End Get
            Set
                Me.pPPathField = value
                Me.RaisePropertyChanged("PPPath")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class ManagePartProgramR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As System.UInt16
        
        ''' <summary>
        ''' Error text is kept as raw bytes rather than a String, so this class applies no character
        ''' encoding to it.
        ''' </summary>
        Private errStringField() As Byte
        
        Private errClassField As System.UInt32
        
        Private errNumField As System.UInt32
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As System.UInt16
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary makes the bytes travel as base64 text; for example, the bytes 65,
        ''' 66, 67 become QUJD. With IsNullable:=true a Nothing array is written as a nil element,
        ''' while an empty array gives an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=1)>  _
        Public Property ErrString() As Byte()
            Get
                Return Me.errStringField
            End Get
            Set
                ' Only the array reference is stored, so editing its bytes afterwards raises no
                ' event.
                Me.errStringField = value
                Me.RaisePropertyChanged("ErrString")
            End Set
        End Property
        
        ''' <summary>
        ''' ErrClass and ErrNum are UInt32 and follow ErrString in the element order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ErrClass() As System.UInt32
            Get
                Return Me.errClassField
            End Get
            Set
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ErrNum() As System.UInt32
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The local copy keeps the Nothing test and the invocation on the same delegate; when no
        ''' one has subscribed, the call is skipped.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
