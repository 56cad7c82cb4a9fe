' Defines XML-serializable request and reply message pairs in the urn:OPENcontrol namespace: one
' pair each for reading the current error, emergency and anomaly messages, and one for
' GetPTechSizes. The error, emergency and GetPTechSizes requests carry only a Process number; the
' anomaly request carries no data. Each class whose name ends in R carries a UShort retval, then
' the payload, then ErrClass and ErrNum. Every property setter stores its value and then raises
' PropertyChanged with the property's own name, so bound views see each assignment, including
' those XmlSerializer makes while reading a reply.
Imports System.Xml
Imports System.Xml.Serialization
Imports System.ServiceModel.Description
Imports System.Web.Services.Protocols
Imports System.Web.Services
Imports System.ComponentModel


Namespace OpenControl
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=True)> _
    Partial Public Class ReadCurrentErrorMsg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for Process; it stays 0 if the serialized element is absent, because
        ''' XmlSerializer leaves a missing value-type member at its default.
        ''' </summary>
        Private processField As UShort

        ''' <summary>
        ''' Order fixes where the element is written in the sequence; once one member of a class
        ''' uses Order, XmlSerializer rejects the type unless every serialized member of that class
        ''' also has it, so any property added here needs an Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property Process() As UShort
            Get
                Return Me.processField
            End Get
            Set(ByVal value As UShort)
                Me.processField = value
                ' No equality check comes first, so writing the same value again still raises the
                ' event.
                Me.RaisePropertyChanged("Process")
            End Set
        End Property

        ''' <summary>
        ''' Only the setters raise this event, through RaisePropertyChanged; in Visual Basic,
        ''' RaiseEvent with no subscribers does nothing, so objects work without any listener.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The string passed in must match the property name exactly, since binding code
            ' compares it to property names; renaming a property means changing its literal too.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=True)> _
    Partial Public Class ReadCurrentErrorMsgR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for retval, limited to 0 through 65535 by UShort.
        ''' </summary>
        Private retvalField As UShort

        ''' <summary>
        ''' Holds the MSGERROR payload that is serialized as the Data element.
        ''' </summary>
        Private dataField As MSGERROR

        ''' <summary>
        ''' ErrClass and ErrNum are UInteger, so each holds 0 through 4294967295 and stays 0 when
        ''' its element is missing.
        ''' </summary>
        Private errClassField As UInteger

        Private errNumField As UInteger

        ''' <summary>
        ''' With no ElementName given, the element name is the property name, so this one goes on
        ''' the wire as lowercase retval; renaming the property changes the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <summary>
        ''' Data comes second, after retval; its serialized form is whatever XmlSerializer produces
        ''' for MSGERROR.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Data() As MSGERROR
            Get
                Return Me.dataField
            End Get
            Set(ByVal value As MSGERROR)
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property

        ''' <summary>
        ''' ErrClass comes third, between Data and ErrNum, in every reply class with a payload.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        ''' <summary>
        ''' ErrNum always comes last in this reply, at Order 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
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
        ''' Same pattern as the request class: only the four setters below raise this event.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call allocates a new PropertyChangedEventArgs for the one property name.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=True)> _
    Partial Public Class ReadCurrentEmergMsg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for Process in the emergency request, laid out like the error request.
        ''' </summary>
        Private processField As UShort

        ''' <summary>
        ''' Process is the only element, so it takes Order 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property Process() As UShort
            Get
                Return Me.processField
            End Get
            Set(ByVal value As UShort)
                Me.processField = value
                Me.RaisePropertyChanged("Process")
            End Set
        End Property

        ''' <summary>
        ''' Raised only by the Process setter.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=True)> _
    Partial Public Class ReadCurrentEmergMsgR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for retval in the emergency reply.
        ''' </summary>
        Private retvalField As UShort

        ''' <summary>
        ''' Holds the MSGEMERGENCY payload; apart from this type, the class has the same layout as
        ''' ReadCurrentErrorMsgR.
        ''' </summary>
        Private dataField As MSGEMERGENCY

        Private errClassField As UInteger

        Private errNumField As UInteger

        ''' <summary>
        ''' Written first as lowercase retval, like the other reply classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <summary>
        ''' The Data element comes second and holds the MSGEMERGENCY payload.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Data() As MSGEMERGENCY
            Get
                Return Me.dataField
            End Get
            Set(ByVal value As MSGEMERGENCY)
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property

        ''' <summary>
        ''' Order 2 places ErrClass after Data.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        ''' <summary>
        ''' Order 3 makes ErrNum the final element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Notifies subscribers with the name passed by the calling setter.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=True)> _
    Partial Public Class ReadCurrentAnomalyMsg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged


        ''' <summary>
        ''' This request has no fields or properties, so it serializes as an empty element and,
        ''' unlike the other requests, sends no Process value.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=True)> _
    Partial Public Class ReadCurrentAnomalyMsgR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for retval in the anomaly reply.
        ''' </summary>
        Private retvalField As UShort

        ''' <summary>
        ''' Holds the MSGANOMALY payload; the rest of the layout matches the error and emergency
        ''' replies.
        ''' </summary>
        Private dataField As MSGANOMALY

        Private errClassField As UInteger

        Private errNumField As UInteger

        ''' <summary>
        ''' Order 0 keeps retval as the first element of the anomaly reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <summary>
        ''' Data comes second, carrying MSGANOMALY.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Data() As MSGANOMALY
            Get
                Return Me.dataField
            End Get
            Set(ByVal value As MSGANOMALY)
                Me.dataField = value
                Me.RaisePropertyChanged("Data")
            End Set
        End Property

        ''' <summary>
        ''' ErrClass comes third.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        ''' <summary>
        ''' ErrNum comes fourth and last.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Notifies subscribers with the property name passed by the setter.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=True)> _
    Partial Public Class GetPTechSizes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for the Process number sent with GetPTechSizes; it defaults to 0.
        ''' </summary>
        Private processField As UShort

        ''' <summary>
        ''' Process is the sole element, at Order 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property Process() As UShort
            Get
                Return Me.processField
            End Get
            Set(ByVal value As UShort)
                Me.processField = value
                Me.RaisePropertyChanged("Process")
            End Set
        End Property

        ''' <summary>
        ''' Raised only when Process is assigned.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", AnonymousType:=True)> _
    Partial Public Class GetPTechSizesR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for retval; in this reply three UShort values replace the single Data
        ''' payload.
        ''' </summary>
        Private retvalField As UShort

        ''' <summary>
        ''' Ind1, Ind2 and Ind3 are each UShort, so each holds 0 through 65535 and stays 0 if its
        ''' element is missing.
        ''' </summary>
        Private ind1Field As UShort

        Private ind2Field As UShort

        Private ind3Field As UShort

        Private errClassField As UInteger

        Private errNumField As UInteger

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <summary>
        ''' The Ind values take Orders 1 to 3, so ErrClass and ErrNum move to Orders 4 and 5 here
        ''' instead of 2 and 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Ind1() As UShort
            Get
                Return Me.ind1Field
            End Get
            Set(ByVal value As UShort)
                Me.ind1Field = value
                Me.RaisePropertyChanged("Ind1")
            End Set
        End Property

        ''' <summary>
        ''' Ind2 is written second among the three values, after Ind1 and before Ind3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property Ind2() As UShort
            Get
                Return Me.ind2Field
            End Get
            Set(ByVal value As UShort)
                Me.ind2Field = value
                Me.RaisePropertyChanged("Ind2")
            End Set
        End Property

        ''' <summary>
        ''' Ind3 is the last of the three values, just before ErrClass.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property Ind3() As UShort
            Get
                Return Me.ind3Field
            End Get
            Set(ByVal value As UShort)
                Me.ind3Field = value
                Me.RaisePropertyChanged("Ind3")
            End Set
        End Property

        ''' <summary>
        ''' ErrClass is shifted to Order 4 by the three Ind elements before it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        ''' <summary>
        ''' ErrNum closes the sequence at Order 5; a new element placed before it would need the
        ''' later Orders renumbered.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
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
        ''' Raised by each of the six setters in this reply.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sends this instance as the sender, so one handler can tell apart several reply
            ' objects it is subscribed to.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
