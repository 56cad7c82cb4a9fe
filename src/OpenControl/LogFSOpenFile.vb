' Defines one XML-serializable body in the urn:OPENcontrol namespace with a path string, a Boolean
' WriteMode and two 16-bit values for a last-write date and time. Each setter stores its value and
' then raises PropertyChanged through RaisePropertyChanged, and the Order values fix the element
' sequence from 0 to 3.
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
    Public Class LogFSOpenFile
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private pathNameField As String
        
        Private writeModeField As Boolean
        
        Private dOSDateLastWriteField As System.UInt16
        
        Private dOSTimeLastWriteField As System.UInt16
        
        ''' <summary>
        ''' With IsNullable:=true, a Nothing PathName is written as a nil element and reads back as
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property PathName() As String
            Get
                Return Me.pathNameField
            End Get
            Set
                Me.pathNameField = value
                Me.RaisePropertyChanged("PathName")
            End Set
        End Property
        
        ''' <summary>
        ''' As a Boolean, WriteMode serializes as the text true or false; on reading, XmlSerializer
        ''' also accepts 1 and 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property WriteMode() As Boolean
            Get
                Return Me.writeModeField
            End Get
            Set
                Me.writeModeField = value
                Me.RaisePropertyChanged("WriteMode")
            End Set
        End Property
        
        ''' <summary>
        ''' Date and time are kept as raw UInt16 values and written as plain numbers. The class does
        ''' no packing or unpacking, so the number written is exactly the number assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property DOSDateLastWrite() As System.UInt16
            Get
                Return Me.dOSDateLastWriteField
            End Get
            Set
                Me.dOSDateLastWriteField = value
                Me.RaisePropertyChanged("DOSDateLastWrite")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property DOSTimeLastWrite() As System.UInt16
            Get
                Return Me.dOSTimeLastWriteField
            End Get
            Set
                Me.dOSTimeLastWriteField = value
                Me.RaisePropertyChanged("DOSTimeLastWrite")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Reads the event's backing delegate once into a local, so the test and the call use the
        ''' same handler list even if subscribers change in between.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
