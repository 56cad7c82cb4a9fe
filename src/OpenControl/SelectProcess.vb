' Defines eight XML-serializable data classes in the urn:OPENcontrol namespace. They come in
' pairs: a class with input values is followed by an R-suffixed class holding retval, ErrClass and
' ErrNum. GetSelectedProcess has no inputs, and GetSelectedProcessR also returns ProcNum. Each
' value lives in a private backing field behind a property whose setter stores it and then raises
' PropertyChanged with the property's name. The classes share no state. The only ordering they
' impose is each property's element Order, which fixes the sequence of child elements
' XmlSerializer writes.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl

    ''' <remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Public Class SelectProcess
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for ProcNum. As a UShort it holds 0 through 65535 and defaults to 0, and
        ''' XmlSerializer always writes it because nothing here marks it optional, so a new instance
        ''' serializes ProcNum as 0.
        ''' </summary>
        Private procNumField As UShort

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property ProcNum() As UShort
            Get
                ' Reading has no side effects; only the setter raises PropertyChanged.
                Return Me.procNumField
            End Get
            Set(ByVal value As UShort)
                ' The field is assigned before the event fires so that handlers reading ProcNum in
                ' response already see the new value.
                Me.procNumField = value
                ' Raised on every assignment, even when the new value equals the old one. The
                ' literal must match the property name exactly, or listeners filtering on
                ' PropertyName will miss the change after a rename.
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own event rather than inheriting one. When no handler is
        ''' attached, RaiseEvent does nothing, so XmlSerializer can call the setters during
        ''' deserialization without any listener present.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that a derived class can announce changes to members it adds through this
        ''' same event. Each call builds a new PropertyChangedEventArgs around the given name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passing Me as sender lets one handler serve many instances and tell them apart.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Public Class SelectProcessR
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' SelectProcessR has no input members, only retval followed by the two error fields,
        ''' written in the order retval, ErrClass, ErrNum.
        ''' </summary>
        Private retvalField As UShort

        ''' <summary>
        ''' UInteger covers 0 through 4294967295 and maps to unsignedInt in XML. Text that is out of
        ''' range or not numeric makes the Deserialize call throw, so no object is returned.
        ''' </summary>
        Private errClassField As UInteger

        ''' <summary>
        ''' Order 2 places ErrNum after ErrClass in the written XML. Changing any Order value
        ''' changes the element sequence other parties see.
        ''' </summary>
        Private errNumField As UInteger

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                ' The name raised is lowercase retval, matching the property, so handlers using a
                ' case-sensitive comparison must use that exact casing.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                ' Same pattern as retval: store first, then notify with the property's own name.
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        ''' <summary>
        ''' Identical in shape to the event in SelectProcess; handlers attached to one instance
        ''' never hear changes on another.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Public Class GetSelectedProcess
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' GetSelectedProcess has no fields or properties, so it serializes as an empty element in
        ''' urn:OPENcontrol. GetSelectedProcessR is the class that carries a ProcNum value.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Public Class GetSelectedProcessR
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Unlike the other R classes, GetSelectedProcessR places ProcNum at Order 1, between
        ''' retval and the error fields. The written sequence is therefore retval, ProcNum,
        ''' ErrClass, ErrNum.
        ''' </summary>
        Private retvalField As UShort

        ''' <summary>
        ''' Shares the name and type of SelectProcess.ProcNum, but it is a separate field in a
        ''' separate class, so setting one never changes the other.
        ''' </summary>
        Private procNumField As UShort

        Private errClassField As UInteger

        Private errNumField As UInteger

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property ProcNum() As UShort
            Get
                Return Me.procNumField
            End Get
            Set(ByVal value As UShort)
                Me.procNumField = value
                ' Because the four properties are written in Order sequence, inserting a new
                ' property means renumbering every Order after it.
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Public Class SelectProcAxis
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' SelectProcAxis pairs a process number with AxisName, written in that order.
        ''' </summary>
        Private procNumField As UShort

        ''' <summary>
        ''' AxisName is a single Byte, 0 through 255, serialized as a number (unsignedByte) rather
        ''' than as text. A value of 88 is written as the digits 88, and a value such as 300 in
        ''' incoming XML fails deserialization.
        ''' </summary>
        Private axisNameField As Byte

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property ProcNum() As UShort
            Get
                Return Me.procNumField
            End Get
            Set(ByVal value As UShort)
                Me.procNumField = value
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property AxisName() As Byte
            Get
                Return Me.axisNameField
            End Get
            Set(ByVal value As Byte)
                Me.axisNameField = value
                ' Raises the event with "AxisName" after storing the byte, as the other setters do
                ' for their fields.
                Me.RaisePropertyChanged("AxisName")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Public Class SelectProcAxisR
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' SelectProcAxisR has the same three members in the same order as SelectProcessR, so
        ''' identical XML content fits either type apart from the element name.
        ''' </summary>
        Private retvalField As UShort

        Private errClassField As UInteger

        Private errNumField As UInteger

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Public Class SelectPartProgram
        Implements System.ComponentModel.INotifyPropertyChanged

        Private procNumField As UShort

        ''' <summary>
        ''' PPName is the only reference-typed member in these classes and starts as Nothing. With
        ''' IsNullable:=True on its property, a Nothing value is written as an element marked
        ''' xsi:nil instead of being left out, and such an element reads back as Nothing.
        ''' </summary>
        Private pPNameField As String

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property ProcNum() As UShort
            Get
                Return Me.procNumField
            End Get
            Set(ByVal value As UShort)
                Me.procNumField = value
                Me.RaisePropertyChanged("ProcNum")
            End Set
        End Property

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)>
        Public Property PPName() As String
            Get
                Return Me.pPNameField
            End Get
            Set(ByVal value As String)
                ' Any string, including Nothing, is stored as given; the setter performs no checks
                ' or trimming.
                Me.pPNameField = value
                ' The event fires even when PPName is set to Nothing, so handlers reading the
                ' property must allow for a null value.
                Me.RaisePropertyChanged("PPName")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Public Class SelectPartProgramR
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' SelectPartProgramR repeats the retval, ErrClass, ErrNum layout of the other result
        ''' classes.
        ''' </summary>
        Private retvalField As UShort

        Private errClassField As UInteger

        Private errNumField As UInteger

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        ''' <remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        ''' <summary>
        ''' Handlers receive the property name only, not the old value, so a listener that needs the
        ''' previous value must keep its own copy.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The same helper appears in all eight classes; changing how notifications are raised
        ''' means editing each copy.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
