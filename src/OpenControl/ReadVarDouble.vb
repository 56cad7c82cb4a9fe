' Declares seven XML-serializable classes in the urn:OPENcontrol namespace, each a flat set of
' UInt16, UInt32 and Double values that XmlSerializer writes as child elements in the fixed
' sequence given by each Order argument. ReadVarDouble, WriteVarWord, WriteVarWordBit and
' WriteVarDouble share Code, Process and Index, while the three classes ending in R share retval,
' ErrClass and ErrNum, and ReadVarDoubleR also carries a Double array. Every property setter
' stores its value and then calls its own class's RaisePropertyChanged, so listeners attached
' through INotifyPropertyChanged hear of each assignment. The classes share no state with one
' another and need no call order beyond setting properties before serializing.
Option Strict On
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
    Partial Public Class ReadVarDouble
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The backing fields start at 0 until a setter or XmlSerializer assigns them; being
        ''' UInt16, each element's XML text must fit 0 to 65535 or reading that element fails.
        ''' </summary>
        Private codeField As System.UInt16
        
        Private processField As System.UInt16
        
        Private indexField As System.UInt16
        
        ''' <summary>
        ''' ReadVarDouble carries no array, so NumVar is the only count in this class; no code here
        ''' checks it against the length of any array, such as ReadVarDoubleR.Value.
        ''' </summary>
        Private numVarField As System.UInt16
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Code() As System.UInt16
            Get
                ' Order:=0 makes Code the first child element; XmlSerializer requires every
                ' serialized member of a type to carry an Order once any one does, which is why
                ' all four properties here have one.
                Return Me.codeField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads Code
                ' back sees the new value.
                Me.codeField = value
                ' There is no comparison with the old value, so assigning the same number again
                ' still raises PropertyChanged.
                Me.RaisePropertyChanged("Code")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Process() As System.UInt16
            Get
                Return Me.processField
            End Get
            Set
                ' The string passed to RaisePropertyChanged must match the property name exactly,
                ' because listeners match on PropertyChangedEventArgs.PropertyName; renaming
                ' Process without this string would leave them listening for a name that is never
                ' raised.
                Me.processField = value
                Me.RaisePropertyChanged("Process")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Index() As System.UInt16
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
                Me.RaisePropertyChanged("Index")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
        ''' Declaring the event makes VB create a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and classes derived from it can fire PropertyChanged on
        ''' its behalf.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local first, so a handler removed on another thread
            ' between the Nothing test and the call cannot make the invocation hit Nothing;
            ' delegates are immutable, so the local keeps the subscriber list seen at that moment.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the method returns without allocating
            ' event args.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread; an exception thrown by a
                ' handler leaves the property setter with the field already updated.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class ReadVarDoubleR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No ElementName is given, so the element name is the property name; retval is lower-case
        ''' unlike its neighbours, and since XML names are case-sensitive the element must be
        ''' spelled exactly retval.
        ''' </summary>
        Private retvalField As System.UInt16
        
        ''' <summary>
        ''' The field holds the array reference as given; the getter hands back that same array, so
        ''' changing its elements in place alters this object's data without raising
        ''' PropertyChanged.
        ''' </summary>
        Private valueField() As Double
        
        ''' <summary>
        ''' ErrClass and ErrNum are UInt32, so each accepts 0 to 4294967295 in XML.
        ''' </summary>
        Private errClassField As System.UInt32
        
        Private errNumField As System.UInt32
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Value() As Double()
            Get
                ' With Order 1, the Value wrapper element sits between retval and ErrClass; for
                ' example {1.5, 2} is written as a Value element containing item 1.5 then item 2.
                Return Me.valueField
            End Get
            Set
                ' IsNullable:=True means a Nothing array is still written, as a Value element
                ' marked xsi:nil, rather than omitted; an empty array is written as a Value
                ' element with no item children.
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        ''' <summary>
        ''' Each class declares its own event and helper, so a handler on one object never hears
        ''' about changes to another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class WriteVarWord
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Code, Process, Index and NumVar take Orders 0 to 3, the same layout as ReadVarDouble,
        ''' with the UInt16 Value array added at Order 4 as the last element.
        ''' </summary>
        Private codeField As System.UInt16
        
        Private processField As System.UInt16
        
        Private indexField As System.UInt16
        
        Private numVarField As System.UInt16
        
        ''' <summary>
        ''' Each item must be a whole number from 0 to 65535; the array length is independent of
        ''' NumVar, so a caller that sets NumVar to 3 must also supply three items itself if the two
        ''' are to agree.
        ''' </summary>
        Private valueField() As System.UInt16
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Code() As System.UInt16
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("Code")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Process() As System.UInt16
            Get
                Return Me.processField
            End Get
            Set
                Me.processField = value
                Me.RaisePropertyChanged("Process")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Index() As System.UInt16
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
                Me.RaisePropertyChanged("Index")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property NumVar() As System.UInt16
            Get
                Return Me.numVarField
            End Get
            Set
                Me.numVarField = value
                Me.RaisePropertyChanged("NumVar")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=4),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Value() As System.UInt16()
            Get
                ' Example: Value = {10, 20, 30} serializes, after NumVar, as a Value element
                ' holding three item children with texts 10, 20 and 30.
                Return Me.valueField
            End Get
            Set
                ' Only replacing the array raises PropertyChanged; editing the elements of the old
                ' array does not, because the field keeps whatever reference was assigned.
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is Me, so one handler shared across several WriteVarWord objects can
                ' tell which of them changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class WriteVarWordR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same three fields as the other R classes but no array, so ErrClass and ErrNum sit at
        ''' Orders 1 and 2 right after retval.
        ''' </summary>
        Private retvalField As System.UInt16
        
        Private errClassField As System.UInt32
        
        Private errNumField As System.UInt32
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As System.UInt16
            Get
                Return Me.retvalField
            End Get
            Set
                ' Like the other setters, this raises the event under the lower-case name retval,
                ' matching the property name.
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class WriteVarWordBit
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike WriteVarWord, this class has no count or array: it holds one Index plus a
        ''' BitIndex and a BitValue, all stored as UInt16.
        ''' </summary>
        Private codeField As System.UInt16
        
        Private processField As System.UInt16
        
        Private indexField As System.UInt16
        
        ''' <summary>
        ''' BitIndex is stored as given; no code here limits it to the 16 positions of a word, so 16
        ''' or 65535 pass through to the XML unchanged.
        ''' </summary>
        Private bitIndexField As System.UInt16
        
        ''' <summary>
        ''' BitValue likewise accepts any UInt16, not only 0 and 1; the class does no masking or
        ''' normalising.
        ''' </summary>
        Private bitValueField As System.UInt16
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Code() As System.UInt16
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("Code")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Process() As System.UInt16
            Get
                Return Me.processField
            End Get
            Set
                Me.processField = value
                Me.RaisePropertyChanged("Process")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Index() As System.UInt16
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
                Me.RaisePropertyChanged("Index")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property BitIndex() As System.UInt16
            Get
                ' BitIndex takes Order 3 and BitValue Order 4, so BitIndex is always written
                ' first.
                Return Me.bitIndexField
            End Get
            Set
                Me.bitIndexField = value
                Me.RaisePropertyChanged("BitIndex")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property BitValue() As System.UInt16
            Get
                Return Me.bitValueField
            End Get
            Set
                Me.bitValueField = value
                Me.RaisePropertyChanged("BitValue")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' With no subscribers attached, setting any of the five properties only stores the
                ' value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class WriteVarWordBitR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same shape and element order as WriteVarWordR: retval, then ErrClass, then ErrNum.
        ''' </summary>
        Private retvalField As System.UInt16
        
        Private errClassField As System.UInt32
        
        Private errNumField As System.UInt32
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Partial Public Class WriteVarDouble
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Mirrors WriteVarWord field for field except that Value holds Double, so items may carry
        ''' fractions and exponents as well as the XML special values NaN, INF and -INF.
        ''' </summary>
        Private codeField As System.UInt16
        
        Private processField As System.UInt16
        
        Private indexField As System.UInt16
        
        Private numVarField As System.UInt16
        
        ''' <summary>
        ''' The Double array is stored by reference exactly as assigned; NumVar and its length are
        ''' kept separately and never compared here.
        ''' </summary>
        Private valueField() As Double
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Code() As System.UInt16
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("Code")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Process() As System.UInt16
            Get
                Return Me.processField
            End Get
            Set
                Me.processField = value
                Me.RaisePropertyChanged("Process")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Index() As System.UInt16
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
                Me.RaisePropertyChanged("Index")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property NumVar() As System.UInt16
            Get
                Return Me.numVarField
            End Get
            Set
                Me.numVarField = value
                Me.RaisePropertyChanged("NumVar")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=4),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Value() As Double()
            Get
                ' Doubles are written in round-trip form, so for example 0.1 is written as 0.1 and
                ' reads back as the identical Double.
                Return Me.valueField
            End Get
            Set
                ' Assigning Nothing stores Nothing, which the IsNullable:=True array attribute
                ' writes as a nil Value element rather than dropping the element.
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' PropertyName is the literal passed by the setter, so here it is one of Code,
                ' Process, Index, NumVar or Value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
