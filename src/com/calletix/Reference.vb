Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.calletix
    
    ''' <summary>
    ''' Holds the message shapes exchanged with a SOAP web service, and the event arguments that
    ''' deliver the results of its asynchronous calls. The data classes are bare fields behind
    ''' read/write properties with no checks. XmlTypeAttribute binds each of them to one XML
    ''' namespace, so the serializer maps every public property to an element of the same name.
    ''' Every CompletedEventArgs class is built from an object array, an error, a cancel flag and
    ''' user state. Its Result getter first calls RaiseExceptionIfNecessary and only then casts
    ''' element 0 to the reply type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.Calletix.com/webservices")>  _
    Public Class VersionInfo
        
        ''' <summary>
        ''' Left as Nothing until set; the XmlSerializer writes no element for a Nothing string, so
        ''' an unset version simply does not appear in the XML.
        ''' </summary>
        Private versionStringField As String
        
        ''' <summary>
        ''' Kept as a raw string: nothing in this class parses it as a URI, so a malformed value
        ''' passes through unchanged to whatever opens it.
        ''' </summary>
        Private productPageURLField As String
        
        Private downloadURLField As String
        
        ''' <summary>
        ''' Held apart from DownloadURL; the class stores both and never picks one, so either may be
        ''' Nothing while the other is filled.
        ''' </summary>
        Private clickOnceURLField As String
        
        ''' <summary>
        ''' Free text with no length limit or format enforced here.
        ''' </summary>
        Private updateInfoField As String
        
        ''' <summary>
        ''' Stays text, so plain string ordering gives the wrong order, for example "10.0" sorts
        ''' before "9.0" because '1' precedes '9'; parse into a version type before comparing.
        ''' </summary>
        Public Property VersionString() As String
            Get
                Return Me.versionStringField
            End Get
            Set
                Me.versionStringField = value
            End Set
        End Property
        
        Public Property ProductPageURL() As String
            Get
                Return Me.productPageURLField
            End Get
            Set
                Me.productPageURLField = value
            End Set
        End Property
        
        Public Property DownloadURL() As String
            Get
                Return Me.downloadURLField
            End Get
            Set
                Me.downloadURLField = value
            End Set
        End Property
        
        Public Property ClickOnceURL() As String
            Get
                Return Me.clickOnceURLField
            End Get
            Set
                Me.clickOnceURLField = value
            End Set
        End Property
        
        Public Property UpdateInfo() As String
            Get
                Return Me.updateInfoField
            End Get
            Set
                Me.updateInfoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' DesignerCategory("code") makes Visual Studio open the file in the code view rather than a
    ''' designer, and SerializableAttribute lets binary formatters copy the private fields as well.
    ''' A slip made with no setters called is still a valid object: Created is Date.MinValue and
    ''' every number is 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.Calletix.com/webservices")>  _
    Public Class SN_Slip
        
        ''' <summary>
        ''' Date.MinValue by default; when the XmlSerializer writes it, a Local Kind carries an
        ''' offset, a Utc Kind ends in Z and an Unspecified Kind carries neither, so set Kind on
        ''' purpose.
        ''' </summary>
        Private createdField As Date
        
        ''' <summary>
        ''' Defaults to 0, so after a round trip an unset CCID cannot be told apart from one really
        ''' set to 0.
        ''' </summary>
        Private cCIDField As Integer
        
        ''' <summary>
        ''' Singer, Title, Artist and Version are independent strings; none is required, and an
        ''' empty string is written as an empty element while Nothing is omitted.
        ''' </summary>
        Private singerField As String
        
        Private titleField As String
        
        Private artistField As String
        
        Private versionField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' A second text slot alongside Message, so setting one never overwrites the other within a
        ''' slip.
        ''' </summary>
        Private serverMessageField As String
        
        ''' <summary>
        ''' An integer code whose values are not defined anywhere in this class; any Integer,
        ''' negatives included, is accepted.
        ''' </summary>
        Private typeField As Integer
        
        ''' <summary>
        ''' Longitude and Latitude both default to 0.0, and 0,0 is a real point on the globe, so an
        ''' unset position looks exactly like a fix at that spot.
        ''' </summary>
        Private longitudeField As Double
        
        Private latitudeField As Double
        
        ''' <summary>
        ''' Integer, default 0; the setter takes any value, negatives included.
        ''' </summary>
        Private accuracyField As Integer
        
        Public Property Created() As Date
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
            End Set
        End Property
        
        Public Property CCID() As Integer
            Get
                Return Me.cCIDField
            End Get
            Set
                Me.cCIDField = value
            End Set
        End Property
        
        Public Property Singer() As String
            Get
                Return Me.singerField
            End Get
            Set
                Me.singerField = value
            End Set
        End Property
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property Artist() As String
            Get
                Return Me.artistField
            End Get
            Set
                Me.artistField = value
            End Set
        End Property
        
        Public Property Version() As String
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        Public Property ServerMessage() As String
            Get
                Return Me.serverMessageField
            End Get
            Set
                Me.serverMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Type; the property and its XML element are
        ''' still named Type.
        ''' </summary>
        Public Property [Type]() As Integer
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property Longitude() As Double
            Get
                Return Me.longitudeField
            End Get
            Set
                Me.longitudeField = value
            End Set
        End Property
        
        Public Property Latitude() As Double
            Get
                Return Me.latitudeField
            End Get
            Set
                Me.latitudeField = value
            End Set
        End Property
        
        Public Property Accuracy() As Integer
            Get
                Return Me.accuracyField
            End Get
            Set
                Me.accuracyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One unit of a session transfer: a licence name and ForMaster flag, a string tag with an
    ''' untyped payload, the file's path and date, part counters and a stamp of its own. The
    ''' counters are Long, so a part count beyond Integer.MaxValue (2,147,483,647) still fits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.Calletix.com/webservices")>  _
    Public Class RS_Packet
        
        Private licenseNameField As String
        
        ''' <summary>
        ''' False by default, so a packet whose ForMaster element is missing reads as not meant for
        ''' the master.
        ''' </summary>
        Private forMasterField As Boolean
        
        ''' <summary>
        ''' A free string tag; this class declares no fixed set of values for it.
        ''' </summary>
        Private packetTypeField As String
        
        ''' <summary>
        ''' Typed as Object, so the XmlSerializer writes the runtime type as xsi:type; a payload
        ''' whose type the serializer was not told about makes serialization fail with
        ''' InvalidOperationException.
        ''' </summary>
        Private packetDataField As Object
        
        ''' <summary>
        ''' The path is stored as given: no normalising, no rooting and no check that the file
        ''' exists.
        ''' </summary>
        Private filePathField As String
        
        ''' <summary>
        ''' The file's own date, kept separate from TimeStamp; both default to Date.MinValue when
        ''' unset.
        ''' </summary>
        Private fileDateTimeField As Date
        
        ''' <summary>
        ''' The setters for PartNumber and PartTotal take any Long, including 0, negatives or a
        ''' PartNumber above PartTotal; nothing here ties the two together, so range rules rest with
        ''' the code that fills them.
        ''' </summary>
        Private partNumberField As Long
        
        Private partTotalField As Long
        
        ''' <summary>
        ''' The packet's own stamp, independent of FileDateTime; the Kind rules for date
        ''' serialization apply here too.
        ''' </summary>
        Private timeStampField As Date
        
        Public Property LicenseName() As String
            Get
                Return Me.licenseNameField
            End Get
            Set
                Me.licenseNameField = value
            End Set
        End Property
        
        Public Property ForMaster() As Boolean
            Get
                Return Me.forMasterField
            End Get
            Set
                Me.forMasterField = value
            End Set
        End Property
        
        Public Property PacketType() As String
            Get
                Return Me.packetTypeField
            End Get
            Set
                Me.packetTypeField = value
            End Set
        End Property
        
        Public Property PacketData() As Object
            Get
                Return Me.packetDataField
            End Get
            Set
                Me.packetDataField = value
            End Set
        End Property
        
        Public Property FilePath() As String
            Get
                Return Me.filePathField
            End Get
            Set
                Me.filePathField = value
            End Set
        End Property
        
        Public Property FileDateTime() As Date
            Get
                Return Me.fileDateTimeField
            End Get
            Set
                Me.fileDateTimeField = value
            End Set
        End Property
        
        Public Property PartNumber() As Long
            Get
                Return Me.partNumberField
            End Get
            Set
                Me.partNumberField = value
            End Set
        End Property
        
        Public Property PartTotal() As Long
            Get
                Return Me.partTotalField
            End Get
            Set
                Me.partTotalField = value
            End Set
        End Property
        
        Public Property TimeStamp() As Date
            Get
                Return Me.timeStampField
            End Get
            Set
                Me.timeStampField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The one reply shape shared by ActivateLicenseV3, ActivateLicenseConfirmV3,
    ''' DeActivateLicenseV3 and ConnectionTestV3 below: a success flag, a text message and a Long.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.Calletix.com/webservices")>  _
    Public Class ReturnMessageV3
        
        ''' <summary>
        ''' Defaults to False, so a reply that lacks this element reads as a failure rather than a
        ''' success.
        ''' </summary>
        Private succeededField As Boolean
        
        Private messageField As String
        
        ''' <summary>
        ''' A bare Long; this class never turns it into a Date, and a missing element leaves it at
        ''' 0.
        ''' </summary>
        Private expDateBinField As Long
        
        Public Property Succeeded() As Boolean
            Get
                Return Me.succeededField
            End Get
            Set
                Me.succeededField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when the reply carries no message; test for Nothing before showing or trimming
        ''' it.
        ''' </summary>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        Public Property ExpDateBin() As Long
            Get
                Return Me.expDateBinField
            End Get
            Set
                Me.expDateBinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The request body for an activation call, describing the key, the product and the asking
    ''' machine. The class gathers none of these values itself, so every property must be set before
    ''' the object is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.Calletix.com/webservices")>  _
    Public Class objActivateLicenseV3
        
        ''' <summary>
        ''' The string properties here all start as Nothing and are left out of the XML until set.
        ''' </summary>
        Private keyNameField As String
        
        Private productIDField As String
        
        Private computerNameField As String
        
        Private oSFullNameField As String
        
        Private oSPlatformField As String
        
        Private oSVersionField As String
        
        ''' <summary>
        ''' Long; if a caller turns a byte count into megabytes by dividing by 1,048,576, then
        ''' 17,179,869,184 bytes becomes 16,384.
        ''' </summary>
        Private totalPhysicalMemoryMBField As Long
        
        Public Property KeyName() As String
            Get
                Return Me.keyNameField
            End Get
            Set
                Me.keyNameField = value
            End Set
        End Property
        
        Public Property ProductID() As String
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
            End Set
        End Property
        
        Public Property ComputerName() As String
            Get
                Return Me.computerNameField
            End Get
            Set
                Me.computerNameField = value
            End Set
        End Property
        
        Public Property OSFullName() As String
            Get
                Return Me.oSFullNameField
            End Get
            Set
                Me.oSFullNameField = value
            End Set
        End Property
        
        Public Property OSPlatform() As String
            Get
                Return Me.oSPlatformField
            End Get
            Set
                Me.oSPlatformField = value
            End Set
        End Property
        
        Public Property OSVersion() As String
            Get
                Return Me.oSVersionField
            End Get
            Set
                Me.oSVersionField = value
            End Set
        End Property
        
        Public Property TotalPhysicalMemoryMB() As Long
            Get
                Return Me.totalPhysicalMemoryMBField
            End Get
            Set
                Me.totalPhysicalMemoryMBField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the result of the version-check call. DebuggerStepThrough makes the debugger step over
    ''' these members rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VersionCheckCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array reference passed to the constructor, not a copy, so changes made to that
        ''' array afterwards show through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build one; MyBase.New stores the error, cancel
        ''' flag and user state that RaiseExceptionIfNecessary later inspects.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As VersionInfo
            Get
                ' Throws TargetInvocationException, with the error as its inner exception, when
                ' Error is set; otherwise throws InvalidOperationException when Cancelled is True.
                ' Check e.Error and e.Cancelled before touching Result.
                Me.RaiseExceptionIfNecessary
                ' Reads element 0 only: an empty array throws IndexOutOfRangeException, a Nothing
                ' array throws NullReferenceException, an element of another class throws
                ' InvalidCastException, and Nothing comes back as Nothing.
                Return CType(Me.results(0),VersionInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The balance arrives as a Double, so it carries binary floating-point rounding, for example
    ''' 0.1 + 0.2 is not exactly 0.3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AccountBalanceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' The Visual Basic conversion turns a Nothing element into 0.0, so a missing value
                ' and a zero balance look the same; a boxed 12.5 comes back as 12.5.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String result; only the first array element is used, even if more are passed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDownloadURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A String element passes straight through and Nothing stays Nothing; an element
                ' of another type is converted to its text form rather than rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Long result, fed by a key check. RaiseExceptionIfNecessary always runs first, so a failed
    ''' call never yields a default value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KeyCheckV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' An array holding 42L returns 42; a boxed Integer also works, since the
                ' conversion converts the value rather than strictly unboxing it.
                Return CType(Me.results(0),Long)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the ReturnMessageV3 of the activation call; Succeeded inside it is separate from
    ''' Error on these arguments, which covers failures of the call itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ActivateLicenseV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnMessageV3
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element returns Nothing, so test the ReturnMessageV3 for Nothing
                ' before reading Succeeded.
                Return CType(Me.results(0),ReturnMessageV3)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same ReturnMessageV3 shape as the activation result, but a distinct class, so a handler for
    ''' one event cannot take the other's arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ActivateLicenseConfirmV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnMessageV3
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnMessageV3)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Deactivation result; a call that was cancelled raises on Result instead of returning a
    ''' ReturnMessageV3 with Succeeded False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeActivateLicenseV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnMessageV3
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnMessageV3)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Connection-test result in ReturnMessageV3 form, so its ExpDateBin is present too and is 0
    ''' when the reply omits it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConnectionTestV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReturnMessageV3
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReturnMessageV3)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Long result like KeyCheckV3CompletedEventArgs, but the two are separate types and are not
    ''' interchangeable in handler signatures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckKeyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to 0, so an empty reply reads as the value 0.
                Return CType(Me.results(0),Long)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String reply to a support mail call; an empty string and Nothing are distinct outcomes here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EmailSupportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same string-result shape as EmailSupportCompletedEventArgs but a separate class, so one
    ''' handler signature cannot serve both events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EmailBobCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean result; a Nothing element converts to False, the same as an explicit False reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LS_IsLicenseNameValidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Integer result returned raw; no unit or limit is applied here, so code sizing packets from
    ''' it must check it for 0 or negatives itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RS_GetServerPacketSizeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed Long within Integer range converts; one outside that range throws
                ' OverflowException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean result; reading Result after a failed call throws rather than returning False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RS_IsEnabledCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean result; because RaiseExceptionIfNecessary runs first, a True here always comes from
    ''' a call that completed without error or cancellation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RS_IsSessionActiveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Hands back the next RS_Packet; a Nothing element passes through as Nothing, so test the
    ''' packet before reading its fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RS_PacketGetNextCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RS_Packet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RS_Packet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean result; a missing value converts to False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RS_PacketGetReadyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean result, unlike PacketSendCompletedEventArgs further down, which returns a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RS_PacketSendCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean result; only element 0 is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RS_PacketSendReadyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String result from session begin; it is returned as is, with no trimming or check for empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RS_SessionBeginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String result from session end, same conversion rules as the other string results: Nothing
    ''' stays Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RS_SessionEndCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String result from session status; any parsing of the status text is left to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RS_SessionStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The address comes back as plain text; nothing here parses it into an IPAddress, so an empty
    ''' or malformed string is returned unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class WhatsMyIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Integer result; a Nothing element converts to 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RemoteServicesInterfaceVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns an RS_Packet; if element 0 holds another class, Result throws InvalidCastException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PacketReceiveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RS_Packet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RS_Packet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String result, in contrast to the Boolean RS_PacketSendCompletedEventArgs above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PacketSendCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns an RS_Packet, possibly Nothing; the packet is the same object that sits in the
    ''' results array, not a copy of it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PacketSwapCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RS_Packet
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws first if Error is set or the call was cancelled, so the cast is never
                ' reached for a failed call.
                Return CType(Me.results(0),RS_Packet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Integer result, separate from RemoteServicesInterfaceVersionCompletedEventArgs though the
    ''' two have the same shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InterfaceVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Boolean result; a missing element converts to False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SN_CloseChannelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Integer code; its values are not defined here, and a Nothing element converts to 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SN_GetChannelModeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Integer result; a Nothing element converts to 0, which looks the same as a real 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SN_GetKJCustomerIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns the next SN_Slip, or Nothing when element 0 is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SN_GetNextSlipCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SN_Slip
            Get
                Me.RaiseExceptionIfNecessary
                ' An element of any class other than SN_Slip throws InvalidCastException here
                ' instead of returning Nothing.
                Return CType(Me.results(0),SN_Slip)
            End Get
        End Property
    End Class
    
End Namespace
