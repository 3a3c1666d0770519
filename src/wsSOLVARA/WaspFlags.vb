' Carries a set of status switches, two log-level values and a URL as one record that
' XmlSerializer reads from and writes to SOAP messages in the service namespace. It holds no
' logic: every property only reads or writes its own private field, with no checks, so a value
' left out of a received message keeps its default of False, 0 or Nothing.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Imports System.Xml
Namespace wsSOLVARA
''' <summary>
''' The XmlType namespace puts the type's elements in the service namespace; with a different one,
''' XmlSerializer would no longer match the service's XML. DebuggerStepThrough makes the debugger
''' skip over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gws.galvatec.com/")> _
Public Class WaspFlags
    
    Private trkMapLoadedField As Boolean
    
    Private poolsLoadedField As Boolean
    
    Private gWSsetupField As Boolean
    
    Private exrLoadedField As Boolean
    
    Private skipCycleDataField As Boolean
    
    ''' <summary>
    ''' No XmlElement attribute renames any property, so each public property name is also its XML
    ''' element name. A spelling such as HaveTerminasls must stay as it is to match the messages.
    ''' </summary>
    Private haveTerminaslsField As Boolean
    
    Private inedaBypassField As Boolean
    
    ''' <summary>
    ''' The integer and text log levels are stored separately, and nothing here keeps them in step.
    ''' </summary>
    Private logLevelIntField As Integer
    
    Private logLevelStrField As String
    
    Private currentURLField As String
    
    Public Property TrkMapLoaded() As Boolean
        Get
            Return Me.trkMapLoadedField
        End Get
        Set
            Me.trkMapLoadedField = value
        End Set
    End Property
    
    Public Property PoolsLoaded() As Boolean
        Get
            Return Me.poolsLoadedField
        End Get
        Set
            Me.poolsLoadedField = value
        End Set
    End Property
    
    Public Property GWSsetup() As Boolean
        Get
            Return Me.gWSsetupField
        End Get
        Set
            Me.gWSsetupField = value
        End Set
    End Property
    
    Public Property ExrLoaded() As Boolean
        Get
            Return Me.exrLoadedField
        End Get
        Set
            Me.exrLoadedField = value
        End Set
    End Property
    
    Public Property SkipCycleData() As Boolean
        Get
            Return Me.skipCycleDataField
        End Get
        Set
            Me.skipCycleDataField = value
        End Set
    End Property
    
    Public Property HaveTerminasls() As Boolean
        Get
            Return Me.haveTerminaslsField
        End Get
        Set
            Me.haveTerminaslsField = value
        End Set
    End Property
    
    Public Property InedaBypass() As Boolean
        Get
            Return Me.inedaBypassField
        End Get
        Set
            Me.inedaBypassField = value
        End Set
    End Property
    
    Public Property LogLevelInt() As Integer
        Get
            Return Me.logLevelIntField
        End Get
        Set
            Me.logLevelIntField = value
        End Set
    End Property
    
    Public Property LogLevelStr() As String
        Get
            Return Me.logLevelStrField
        End Get
        Set
            Me.logLevelStrField = value
        End Set
    End Property
    
    Public Property CurrentURL() As String
        Get
            Return Me.currentURLField
        End Get
        Set
            Me.currentURLField = value
        End Set
    End Property
End Class

End Namespace
