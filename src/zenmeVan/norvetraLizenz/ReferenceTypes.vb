Option Strict On
Option Explicit On


Namespace zenmeVan.norvetraLizenz
    
    ''' <summary>
    ''' These attributes bind the class to the service's XML schema. XmlSerializer maps each public
    ''' read/write property to a child element named exactly like the property, so renaming a
    ''' property changes what is written and what is matched on read. Serializable lets runtime
    ''' serialization work on the private fields. DebuggerStepThrough makes the debugger skip the
    ''' plain accessors, and the DesignerCategory value keeps the file in the code editor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2046.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class norvetraLizenzInfo
        
        ''' <summary>
        ''' An element missing from the XML leaves its field at the type default. A Guid.Empty
        ''' license number, 0, False or Date.MinValue can therefore mean "not sent" as well as a
        ''' real value.
        ''' </summary>
        Private lizenznummerField As System.Guid
        
        ''' <summary>
        ''' String fields such as this one start as Nothing and change only when the XML carries the
        ''' element or a caller assigns the property.
        ''' </summary>
        Private name1Field As String
        
        Private name2Field As String
        
        ''' <summary>
        ''' The name matches FehlerID.KundenNummer, but the two types keep separate copies, and
        ''' nothing here keeps them in step.
        ''' </summary>
        Private kundenNummerField As Integer
        
        Private emailField As String
        
        Private strasseField As String
        
        Private pLZField As String
        
        Private ortField As String
        
        Private landField As String
        
        Private ansprechPartnerField As String
        
        Private telefonField As String
        
        Private faxField As String
        
        ''' <summary>
        ''' Text in this element that is not a whole number makes the whole deserialization fail,
        ''' not just this one field.
        ''' </summary>
        Private anzahlArbeitsplätzeField As Integer
        
        Private versionField As String
        
        Private lizenzSchlüsselField As String
        
        ''' <summary>
        ''' Boolean fields default to False. XmlSerializer reads them through XmlConvert, which
        ''' accepts only "true", "false", "1" and "0". Any other spelling, such as "True", stops
        ''' deserialization with an error.
        ''' </summary>
        Private modulGrundField As Boolean
        
        Private modulDMSField As Boolean
        
        Private wartungBisField As Date
        
        Private lizenzMussNochErneuertWerdenField As Boolean
        
        Private lizenzAusgestelltField As Boolean
        
        Private sperrenJNField As Boolean
        
        Private kaufDatumField As Date
        
        Private testLizenzField As Boolean
        
        Private freewareLizenzField As Boolean
        
        ''' <summary>
        ''' Held as plain text. This class parses nothing out of it, so any inner structure is left
        ''' to whoever reads it.
        ''' </summary>
        Private norvetraErgänzungLizenzField As String
        
        Private updateSperreJNField As Boolean
        
        ''' <summary>
        ''' Setters here and below store the value as given, with no checks, so Nothing strings and
        ''' any numbers pass through unchanged.
        ''' </summary>
        Public Property Lizenznummer() As System.Guid
            Get
                Return Me.lizenznummerField
            End Get
            Set
                Me.lizenznummerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Name1 and Name2 are read and written independently. The class has no rule that one must
        ''' be set when the other is.
        ''' </summary>
        Public Property Name1() As String
            Get
                Return Me.name1Field
            End Get
            Set
                Me.name1Field = value
            End Set
        End Property
        
        Public Property Name2() As String
            Get
                Return Me.name2Field
            End Get
            Set
                Me.name2Field = value
            End Set
        End Property
        
        Public Property KundenNummer() As Integer
            Get
                Return Me.kundenNummerField
            End Get
            Set
                Me.kundenNummerField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        Public Property Strasse() As String
            Get
                Return Me.strasseField
            End Get
            Set
                Me.strasseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String, so a value such as "01234" keeps its leading zero, which an Integer
        ''' property would drop.
        ''' </summary>
        Public Property PLZ() As String
            Get
                Return Me.pLZField
            End Get
            Set
                Me.pLZField = value
            End Set
        End Property
        
        Public Property Ort() As String
            Get
                Return Me.ortField
            End Get
            Set
                Me.ortField = value
            End Set
        End Property
        
        Public Property Land() As String
            Get
                Return Me.landField
            End Get
            Set
                Me.landField = value
            End Set
        End Property
        
        Public Property AnsprechPartner() As String
            Get
                Return Me.ansprechPartnerField
            End Get
            Set
                Me.ansprechPartnerField = value
            End Set
        End Property
        
        Public Property Telefon() As String
            Get
                Return Me.telefonField
            End Get
            Set
                Me.telefonField = value
            End Set
        End Property
        
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No range check: zero or negative counts are kept as received.
        ''' </summary>
        Public Property AnzahlArbeitsplätze() As Integer
            Get
                Return Me.anzahlArbeitsplätzeField
            End Get
            Set
                Me.anzahlArbeitsplätzeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as text, so comparing two values orders them as strings: "10" sorts before "9". Any
        ''' ordering check needs to parse the value first.
        ''' </summary>
        Public Property Version() As String
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The umlaut in the property name becomes part of the element name unchanged. An element
        ''' spelled with a transliteration instead would not match, and this property would stay
        ''' Nothing.
        ''' </summary>
        Public Property LizenzSchlüssel() As String
            Get
                Return Me.lizenzSchlüsselField
            End Get
            Set
                Me.lizenzSchlüsselField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The module flags are independent of each other. The class does not require ModulGrund
        ''' for ModulDMS or any other combination.
        ''' </summary>
        Public Property ModulGrund() As Boolean
            Get
                Return Me.modulGrundField
            End Get
            Set
                Me.modulGrundField = value
            End Set
        End Property
        
        Public Property ModulDMS() As Boolean
            Get
                Return Me.modulDMSField
            End Get
            Set
                Me.modulDMSField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When absent from the XML this stays Date.MinValue, which compares earlier than any real
        ''' date.
        ''' </summary>
        Public Property WartungBis() As Date
            Get
                Return Me.wartungBisField
            End Get
            Set
                Me.wartungBisField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every Boolean here, an absent element and an explicit false produce the same
        ''' object, so the reader cannot tell them apart.
        ''' </summary>
        Public Property LizenzMussNochErneuertWerden() As Boolean
            Get
                Return Me.lizenzMussNochErneuertWerdenField
            End Get
            Set
                Me.lizenzMussNochErneuertWerdenField = value
            End Set
        End Property
        
        Public Property LizenzAusgestellt() As Boolean
            Get
                Return Me.lizenzAusgestelltField
            End Get
            Set
                Me.lizenzAusgestelltField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Leaving this element out and sending false both end as False here.
        ''' </summary>
        Public Property SperrenJN() As Boolean
            Get
                Return Me.sperrenJNField
            End Get
            Set
                Me.sperrenJNField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same default rule as WartungBis: an absent purchase date is Date.MinValue.
        ''' </summary>
        Public Property KaufDatum() As Date
            Get
                Return Me.kaufDatumField
            End Get
            Set
                Me.kaufDatumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in the class stops TestLizenz and FreewareLizenz from both being True. Any
        ''' precedence between them is decided by the code that reads them.
        ''' </summary>
        Public Property TestLizenz() As Boolean
            Get
                Return Me.testLizenzField
            End Get
            Set
                Me.testLizenzField = value
            End Set
        End Property
        
        Public Property FreewareLizenz() As Boolean
            Get
                Return Me.freewareLizenzField
            End Get
            Set
                Me.freewareLizenzField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same umlaut rule as LizenzSchlüssel: the element name must match the property name
        ''' exactly, including the ä.
        ''' </summary>
        Public Property NorvetraErgänzungLizenz() As String
            Get
                Return Me.norvetraErgänzungLizenzField
            End Get
            Set
                Me.norvetraErgänzungLizenzField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes the elements in the order the properties are declared, so moving a
        ''' property changes the order of the XML it produces.
        ''' </summary>
        Public Property UpdateSperreJN() As Boolean
            Get
                Return Me.updateSperreJNField
            End Get
            Set
                Me.updateSperreJNField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Follows the same XML mapping rules as norvetraLizenzInfo. An absent FehlerNummer reads as 0,
    ''' which cannot be told apart from an actual 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2046.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class FehlerID
        
        Private fehlerNummerField As Integer
        
        Private wartungBisField As Date
        
        ''' <summary>
        ''' FehlerID shares no base type with norvetraLizenzInfo. Its KundenNummer and WartungBis
        ''' are separate values, even when both arrive for the same customer.
        ''' </summary>
        Private kundenNummerField As Integer
        
        ''' <summary>
        ''' The two flags follow the XmlConvert Boolean rules described on norvetraLizenzInfo: only
        ''' "true", "false", "1" or "0" are accepted.
        ''' </summary>
        Private testLizenzJNField As Boolean
        
        Private vertriebspartnerJNField As Boolean
        
        ''' <summary>
        ''' No range check, so negative numbers are kept exactly as sent.
        ''' </summary>
        Public Property FehlerNummer() As Integer
            Get
                Return Me.fehlerNummerField
            End Get
            Set
                Me.fehlerNummerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stays Date.MinValue when the element is not sent.
        ''' </summary>
        Public Property WartungBis() As Date
            Get
                Return Me.wartungBisField
            End Get
            Set
                Me.wartungBisField = value
            End Set
        End Property
        
        Public Property KundenNummer() As Integer
            Get
                Return Me.kundenNummerField
            End Get
            Set
                Me.kundenNummerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' TestLizenzJN and VertriebspartnerJN are independent, and both can be True at once.
        ''' </summary>
        Public Property TestLizenzJN() As Boolean
            Get
                Return Me.testLizenzJNField
            End Get
            Set
                Me.testLizenzJNField = value
            End Set
        End Property
        
        Public Property VertriebspartnerJN() As Boolean
            Get
                Return Me.vertriebspartnerJNField
            End Get
            Set
                Me.vertriebspartnerJNField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The same name-to-element mapping applies here. A counter missing from the XML reads as 0,
    ''' and a missing string reads as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2046.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class norvetraUpdateInfo
        
        ''' <summary>
        ''' Every string field of this class stays Nothing until the element is read or the property
        ''' is assigned.
        ''' </summary>
        Private clientNameField As String
        
        Private clientIPField As String
        
        Private instanzNameLizenzDBField As String
        
        Private instanzIPLizenzDBField As String
        
        Private instanzNameMandantDBField As String
        
        Private instanzIPMandantDBField As String
        
        Private lizenzDBField As String
        
        Private mandantDBField As String
        
        Private anzahlMandantenField As Integer
        
        Private anzahlAdressenField As Integer
        
        Public Property ClientName() As String
            Get
                Return Me.clientNameField
            End Get
            Set
                Me.clientNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text that is neither parsed nor checked as an address, so any string is stored,
        ''' including a host name or Nothing.
        ''' </summary>
        Public Property ClientIP() As String
            Get
                Return Me.clientIPField
            End Get
            Set
                Me.clientIPField = value
            End Set
        End Property
        
        Public Property InstanzNameLizenzDB() As String
            Get
                Return Me.instanzNameLizenzDBField
            End Get
            Set
                Me.instanzNameLizenzDBField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each instance's name and IP are stored in separate properties, and the class never
        ''' checks that the two agree.
        ''' </summary>
        Public Property InstanzIPLizenzDB() As String
            Get
                Return Me.instanzIPLizenzDBField
            End Get
            Set
                Me.instanzIPLizenzDBField = value
            End Set
        End Property
        
        Public Property InstanzNameMandantDB() As String
            Get
                Return Me.instanzNameMandantDBField
            End Get
            Set
                Me.instanzNameMandantDBField = value
            End Set
        End Property
        
        Public Property InstanzIPMandantDB() As String
            Get
                Return Me.instanzIPMandantDBField
            End Get
            Set
                Me.instanzIPMandantDBField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The database names are free text with no format check. Any splitting or validation is up
        ''' to the code that reads them.
        ''' </summary>
        Public Property LizenzDB() As String
            Get
                Return Me.lizenzDBField
            End Get
            Set
                Me.lizenzDBField = value
            End Set
        End Property
        
        Public Property MandantDB() As String
            Get
                Return Me.mandantDBField
            End Get
            Set
                Me.mandantDBField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with no range check. A count beyond Integer.MaxValue in the XML makes
        ''' deserialization fail instead of being clipped.
        ''' </summary>
        Public Property AnzahlMandanten() As Integer
            Get
                Return Me.anzahlMandantenField
            End Get
            Set
                Me.anzahlMandantenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same Integer rules as AnzahlMandanten. A negative count in the XML is
        ''' accepted as it is.
        ''' </summary>
        Public Property AnzahlAdressen() As Integer
            Get
                Return Me.anzahlAdressenField
            End Get
            Set
                Me.anzahlAdressenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' XmlSerializer writes an enum member by name, not by number: Connect goes out as the text
    ''' "Connect", not 1. Renaming a member changes the value written, and reading text that names
    ''' no member, or differs in case, makes deserialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2046.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum DemoraumZeitpunkt
        
        ''' <summary>
        ''' The members take the implicit values 0, 1 and 2 in declaration order. Only the names
        ''' matter in the XML, but any code that stores or compares the numbers depends on this
        ''' order.
        ''' </summary>
        Start
        
        Connect
        
        Close
    End Enum
    
    ''' <summary>
    ''' With a single member at value 0, an unassigned variable of this type already equals
    ''' Demoraum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2046.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum FeedBackQuelle
        
        Demoraum
    End Enum
    
    ''' <summary>
    ''' The service description behind this reference is not at hand and no caller names a mode,
    ''' so only this one member is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2046.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum InstallationsModus
        
        ''' <summary>
        ''' Its value is 0, so a default InstallationsModus is Neuinstallation, and XML naming any
        ''' other mode fails to deserialize.
        ''' </summary>
        Neuinstallation
    End Enum
    
    ''' <summary>
    ''' Handler type for the license check's completion. sender is the raiser of the event, and e
    ''' carries the norvetraLizenzInfo through its Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub PrüfeLizenznummerCompletedEventHandler(ByVal sender As Object, ByVal e As PrüfeLizenznummerCompletedEventArgs)
    
    ''' <summary>
    ''' Its arguments expose an Integer Result, so the caveat that a missing value reads as 0
    ''' applies in every handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub ServiceLeistungsBestandCompletedEventHandler(ByVal sender As Object, ByVal e As ServiceLeistungsBestandCompletedEventArgs)
    
    ''' <summary>
    ''' Uses the plain AsyncCompletedEventArgs, so a handler learns only about success, failure
    ''' through e.Error, or cancellation, and receives no return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetupGestartetCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Same no-result shape as SetupGestartetCompletedEventHandler. Only e.Error and e.Cancelled
    ''' say how the call ended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetupBeendetCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetupLogEintragHinzufügenCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetupKundenInformationenCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Carries no result, so whether the mode was accepted is known only from e.Error being
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub SetupSetzeInstallationsModusCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' The arguments deliver a DataTable. The handler must treat a Nothing Result as distinct from
    ''' an empty table.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub ServiceTicketsDownloadCompletedEventHandler(ByVal sender As Object, ByVal e As ServiceTicketsDownloadCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub ServiceLeistungenCompletedEventHandler(ByVal sender As Object, ByVal e As ServiceLeistungenCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub ServiceLeistungenDownloadCompletedEventHandler(ByVal sender As Object, ByVal e As ServiceLeistungenDownloadCompletedEventArgs)
    
    ''' <summary>
    ''' Another no-result handler. A failed call shows up only in e.Error, which must be checked
    ''' because no exception reaches the handler by itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub KundenComputerInformationSpeichernCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' A delegate type separate from KundenComputerInformationSpeichernCompletedEventHandler.
    ''' Although the signatures are identical, a variable of one type cannot hold the other, so each
    ''' event needs its own handler type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub KundenComputerInformationSpeichern1CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub DownloadStatistikCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub DownloadStatistikRefererCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub ServerInstalliertCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Both this handler and FehlerAb2017CompletedEventHandler deliver a Boolean Result, each
    ''' through its own arguments class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub FehlerCompletedEventHandler(ByVal sender As Object, ByVal e As FehlerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub FehlerAb2017CompletedEventHandler(ByVal sender As Object, ByVal e As FehlerAb2017CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub UpdateDownloadCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub UpdateErfolgreichCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub UpdateInstalliertCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub UpdateFehlerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub UpdateInfoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Delivers a FehlerID, which comes back as Nothing when the slot is empty, unlike the Boolean
    ''' and Integer results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub HoleFehlerIDCompletedEventHandler(ByVal sender As Object, ByVal e As HoleFehlerIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub DemoraumStatistikCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Last of the no-result handlers. As with the others, e.UserState returns whatever object was
    ''' passed in when the call started.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0")>  _
    Public Delegate Sub FeedBackMeldungCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Result returns the norvetraLizenzInfo produced by the asynchronous license number check. Read it
    ''' only after checking Error and Cancelled, or inside a Try block, because the getter throws in
    ''' both cases.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PrüfeLizenznummerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private and assigned only in the constructor. Result is the only member that reads it,
        ''' and it reads only element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can build these arguments, because the constructor is Friend.
        ''' Element 0 of results holds the web method's return value, and no other index is ever
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor keeps exception, cancelled and userState. Error, Cancelled and
            ' UserState read them back, and RaiseExceptionIfNecessary uses the first two.
            MyBase.New(exception, cancelled, userState)
            ' Assigning an array copies the reference, not the elements, so any later write by the
            ' creator to element 0 shows up in Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read runs the error check again and returns element 0 again. Nothing is cached
        ''' between reads.
        ''' </summary>
        Public ReadOnly Property Result() As norvetraLizenzInfo
            Get
                ' RaiseExceptionIfNecessary must run before results is touched. After a failed or
                ' cancelled call, results may be Nothing, and indexing it would throw a
                ' NullReferenceException that hides the real cause. It rethrows the service error
                ' wrapped in a TargetInvocationException, or throws InvalidOperationException when
                ' Cancelled is set.
                Me.RaiseExceptionIfNecessary
                ' A Nothing in the slot comes back as Nothing rather than an empty norvetraLizenzInfo,
                ' so callers must check before reading fields.
                Return CType(Me.results(0),norvetraLizenzInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result holds the integer from the asynchronous service balance query.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ServiceLeistungsBestandCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the license-check arguments: the base class keeps the status, and
        ''' this class keeps the array reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Casting from Object to Integer goes through the Visual Basic conversion rules. A boxed
        ''' Double 2.5 becomes 2 by round-half-to-even, and text that is not a number throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                ' The check runs before the cast, so a conversion error can never hide a failed or
                ' cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Unboxes the service's integer. A Nothing in the slot converts to 0, so a missing
                ' value reads the same as a real balance of 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result holds the DataTable from the asynchronous ticket download.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ServiceTicketsDownloadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' CType to a class is a reference cast. An object in the slot that is not a DataTable
        ''' throws InvalidCastException instead of being converted.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                ' Because the same DataTable instance is returned on every read, rows changed by
                ' one handler are seen by every later reader of Result.
                Me.RaiseExceptionIfNecessary
                ' A Nothing in the slot comes back as Nothing, not as an empty DataTable, so check
                ' before reading Rows.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ServiceLeistungenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the same instance on every read, and any non-DataTable object in the slot throws
        ''' InvalidCastException, as with the ticket download.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Same rule as the ticket download: a Nothing result is not an empty table.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ServiceLeistungenDownloadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same reference-cast rules as the other DataTable results: there is no copy, and a wrong
        ''' type in the slot throws.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Same rule: a Nothing result is not an empty table.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FehlerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Casting Object to Boolean uses the Visual Basic conversion rules. A boxed nonzero number
        ''' becomes True, and a string such as "True" converts as well instead of throwing.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing in the slot converts to False, the same as a False answer from the
                ' service.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FehlerAb2017CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same conversion rules as FehlerCompletedEventArgs.Result: a nonzero boxed number reads
        ''' as True.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing in the slot converts to False, the same as a False answer from the
                ' service.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result holds the FehlerID from the asynchronous call and follows the same throw-before-read
    ''' rule.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HoleFehlerIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the same FehlerID instance on each read, so setting its properties changes what
        ''' later reads of Result see.
        ''' </summary>
        Public ReadOnly Property Result() As FehlerID
            Get
                ' The check comes first here too, so an empty slot after a failed call never turns
                ' into a misleading Nothing result.
                Me.RaiseExceptionIfNecessary
                ' A Nothing in the slot comes back as Nothing rather than a FehlerID with
                ' FehlerNummer 0.
                Return CType(Me.results(0),FehlerID)
            End Get
        End Property
    End Class
    
End Namespace
