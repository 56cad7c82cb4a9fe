' Defines two XML-serializable bodies in the urn:OPENcontrol namespace. The first gathers a
' Process number, a path string, a WriteMode, Sheet, Line and Column positions, a NumVar count and
' an array of Double values; the second holds only retval and two error codes. Each setter writes
' its backing field and then calls RaisePropertyChanged, so listeners see every assignment,
' including those XmlSerializer makes while reading. Elements are written and expected in Order 0
' to 7 for the first type and 0 to 2 for the second.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl
    
    ''' <summary>
    ''' Because the class is marked Serializable, a field-based formatter would also copy the hidden
    ''' PropertyChanged delegate, so any subscribed handlers would have to be serializable as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class LoadPTech
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private processField As System.UInt16
        
        Private pPPathNameField As String
        
        ''' <summary>
        ''' WriteMode here is a UInt16, unlike the Boolean WriteMode in LogFSOpenFile, so its XML
        ''' holds a number rather than true or false.
        ''' </summary>
        Private writeModeField As System.UInt16
        
        Private sheetField As System.UInt16
        
        Private lineField As System.UInt16
        
        Private columnField As System.UInt16
        
        ''' <summary>
        ''' NumVar is stored independently of Data; nothing in this class ties the count to the
        ''' array's length, and each is serialized exactly as given.
        ''' </summary>
        Private numVarField As System.UInt16
        
        ''' <summary>
        ''' Only the array reference is held. Changing elements of an assigned array changes what
        ''' gets serialized but raises no PropertyChanged; only assigning a whole array does.
        ''' </summary>
        Private dataField() As Double
        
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
        ''' IsNullable:=true writes a Nothing path as an element marked xsi:nil="true" instead of
        ''' dropping it, and such an element reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property PPPathName() As String
            Get
                Return Me.pPPathNameField
            End Get
            Set
                Me.pPPathNameField = value
                Me.RaisePropertyChanged("PPPathName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property WriteMode() As System.UInt16
            Get
                Return Me.writeModeField
            End Get
            Set
                Me.writeModeField = value
                Me.RaisePropertyChanged("WriteMode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Sheet() As System.UInt16
            Get
                Return Me.sheetField
            End Get
            Set
                Me.sheetField = value
                Me.RaisePropertyChanged("Sheet")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property Line() As System.UInt16
            Get
                Return Me.lineField
            End Get
            Set
                Me.lineField = value
                Me.RaisePropertyChanged("Line")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Column() As System.UInt16
            Get
                Return Me.columnField
            End Get
            Set
                Me.columnField = value
                Me.RaisePropertyChanged("Column")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property NumVar() As System.UInt16
            Get
                Return Me.numVarField
            End Get
            Set
                Me.numVarField = value
                Me.RaisePropertyChanged("NumVar")
            End Set
        End Property
        
        ''' <summary>
        ''' Serializes as a Data wrapper with one item child per value. For example, {1.5, 2} gives
        ''' &lt;Data&gt;&lt;item&gt;1.5&lt;/item&gt;&lt;item&gt;2&lt;/item&gt;&lt;/Data&gt;, and an
        ''' empty array gives an empty Data element. IsNullable on the array writes a Nothing array
        ''' as a nil Data element; items are never written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=7),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Data() As Double()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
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
    Public Class LoadPTechR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As System.UInt16
        
        Private errClassField As System.UInt32
        
        Private errNumField As System.UInt32
        
        ''' <summary>
        ''' retval comes first in the XML. ErrClass and ErrNum follow as UInt32 values from 0 to
        ''' 4294967295.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ErrClass() As System.UInt32
            Get
                Return Me.errClassField
            End Get
            Set
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
