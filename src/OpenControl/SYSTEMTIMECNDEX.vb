' Holds a timestamp as eight 16-bit fields in the order of the Win32 SYSTEMTIME structure, for XML
' exchange as SYSTEMTIME-CNDEX in urn:OPENcontrol. MSG-ANOMALY, MSG-ERROR and MSG-LOGS each hold
' it by reference. Each setter stores its value and raises PropertyChanged, and no field is
' validated or checked against the others.
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace OpenControl

<Serializable(),  _
 GeneratedCode("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThrough(),  _
 DesignerCategory("code"),  _
 XmlType("SYSTEMTIME-CNDEX", Namespace:="urn:OPENcontrol")>  _
Public Class SYSTEMTIMECNDEX
    Inherits Object
    Implements INotifyPropertyChanged
    
    Private wYearField As UShort
    
    Private wMonthField As UShort
    
    ''' <summary>
    ''' wDayOfWeek sits between wMonth and wDay and is stored independently; nothing recomputes it
    ''' from the date fields.
    ''' </summary>
    Private wDayOfWeekField As UShort
    
    Private wDayField As UShort
    
    Private wHourField As UShort
    
    Private wMinuteField As UShort
    
    Private wSecondField As UShort
    
    Private wMillisecondsField As UShort
    
    ''' <summary>
    ''' The XML elements keep the w-prefixed property names, for example wYear, in Order 0 to 7.
    ''' </summary>
    <XmlElement(Order:=0)>  _
    Public Property wYear() As UShort
        Get
            Return Me.wYearField
        End Get
        Set
            Me.wYearField = value
            Me.RaisePropertyChanged("wYear")
        End Set
    End Property
    
    <XmlElement(Order:=1)>  _
    Public Property wMonth() As UShort
        Get
            Return Me.wMonthField
        End Get
        Set
            Me.wMonthField = value
            Me.RaisePropertyChanged("wMonth")
        End Set
    End Property
    
    <XmlElement(Order:=2)>  _
    Public Property wDayOfWeek() As UShort
        Get
            Return Me.wDayOfWeekField
        End Get
        Set
            Me.wDayOfWeekField = value
            Me.RaisePropertyChanged("wDayOfWeek")
        End Set
    End Property
    
    <XmlElement(Order:=3)>  _
    Public Property wDay() As UShort
        Get
            Return Me.wDayField
        End Get
        Set
            Me.wDayField = value
            Me.RaisePropertyChanged("wDay")
        End Set
    End Property
    
    ''' <summary>
    ''' There are no range checks: wHour set to 25 or wMinute set to 61 is stored and serialized
    ''' unchanged, so consumers converting to DateTime must validate first.
    ''' </summary>
    <XmlElement(Order:=4)>  _
    Public Property wHour() As UShort
        Get
            Return Me.wHourField
        End Get
        Set
            Me.wHourField = value
            Me.RaisePropertyChanged("wHour")
        End Set
    End Property
    
    <XmlElement(Order:=5)>  _
    Public Property wMinute() As UShort
        Get
            Return Me.wMinuteField
        End Get
        Set
            Me.wMinuteField = value
            Me.RaisePropertyChanged("wMinute")
        End Set
    End Property
    
    <XmlElement(Order:=6)>  _
    Public Property wSecond() As UShort
        Get
            Return Me.wSecondField
        End Get
        Set
            Me.wSecondField = value
            Me.RaisePropertyChanged("wSecond")
        End Set
    End Property
    
    ''' <summary>
    ''' UShort allows up to 65535 milliseconds, and only the caller keeps the value within 0 to 999.
    ''' </summary>
    <XmlElement(Order:=7)>  _
    Public Property wMilliseconds() As UShort
        Get
            Return Me.wMillisecondsField
        End Get
        Set
            Me.wMillisecondsField = value
            Me.RaisePropertyChanged("wMilliseconds")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Because the time is a separate object, this event reaches only handlers on the time
    ''' instance; a message holding it raises nothing when these fields change.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
