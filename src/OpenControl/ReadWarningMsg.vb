Option Strict On
Option Explicit On


Namespace OpenControl
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:OPENcontrol")> _
    Partial Public Class ReadWarningMsg
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This request has no fields, so it serializes as an empty element in the urn:OPENcontrol
        ''' namespace.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Lets listeners learn of changes to this XML-serializable message: the protected
        ''' RaisePropertyChanged helper wraps a property name in PropertyChangedEventArgs and raises
        ''' PropertyChanged with this instance as sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached; the name is forwarded
            ' unchecked, so a null or empty name reaches handlers as is.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
