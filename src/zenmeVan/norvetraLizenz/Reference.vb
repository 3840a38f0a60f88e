Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace zenmeVan.norvetraLizenz
    
    ''' <summary>
    ''' SOAP client for the licensing and telemetry service. Every operation comes as a blocking
    ''' method plus two Async overloads, a private callback and a Completed event.
    ''' DebuggerStepThrough makes the debugger step over these members. DesignerCategory("code")
    ''' opens the file in the code editor, because the base class is a Component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="norvetraLizenzSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class norvetraLizenz
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Delegate handed to InvokeAsync for PrüfeLizenznummer. It stays Nothing until
        ''' PrüfeLizenznummerAsync first runs, and the base class later calls it with an
        ''' InvokeCompletedEventArgs typed as Object.
        ''' </summary>
        Private PrüfeLizenznummerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same role for ServiceLeistungsBestand. Every ...OperationCompleted field in this list
        ''' belongs to exactly one pair of Async overloads and is touched only by that pair.
        ''' </summary>
        Private ServiceLeistungsBestandOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Used only by SetupGestartetAsync. Its callback raises a plain AsyncCompletedEventArgs,
        ''' because the operation returns nothing.
        ''' </summary>
        Private SetupGestartetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetupBeendetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetupLogEintragHinzufügenOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for SetupKundenInformationen, the six-argument Setup call. Like the
        ''' other Setup fields, it is set on first use and then kept.
        ''' </summary>
        Private SetupKundenInformationenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetupSetzeInstallationsModusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ServiceTicketsDownload, ServiceLeistungen and ServiceLeistungenDownload each have their
        ''' own field here, although their parameters match. Each callback raises only its own
        ''' event.
        ''' </summary>
        Private ServiceTicketsDownloadOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServiceLeistungenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServiceLeistungenDownloadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves the eight-argument V1.0 call of KundenComputerInformationSpeichern.
        ''' </summary>
        Private KundenComputerInformationSpeichernOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept apart from the field above because the twelve-argument overload is a different
        ''' operation on the wire. Sharing one delegate would route V1.1 completions to
        ''' OnKundenComputerInformationSpeichernOperationCompleted and raise the V1.0 event.
        ''' </summary>
        Private KundenComputerInformationSpeichern1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private DownloadStatistikOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DownloadStatistikRefererOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServerInstalliertOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Fehler and FehlerAb2017 each have their own delegate and event, so handlers of one never
        ''' see completions of the other.
        ''' </summary>
        Private FehlerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FehlerAb2017OperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateDownloadOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateErfolgreichOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateInstalliertOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateFehlerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for HoleFehlerID, one of the few operations whose callback passes
        ''' the Results array on to typed event arguments.
        ''' </summary>
        Private HoleFehlerIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DemoraumStatistikOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the per-operation delegates. The fields above cover every Async pair in this
        ''' class, and nothing reads them outside their own Async method.
        ''' </summary>
        Private FeedBackMeldungOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials are on because the constructor chose them for a
        ''' local address. It tells the Url setter whether it may switch them off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' When this runs, every callback field is Nothing and useDefaultCredentialsSetExplicitly
        ''' is False. The Url assignment below goes through this class's shadowing Url setter, not
        ''' straight to the base property.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first, so the base Url and credential settings exist
            ' before the lines below read or change them.
            MyBase.New
            ' The address is read from application settings once, here. Changing the setting
            ' afterwards does not affect instances that already exist, only ones created later.
            Me.Url = My.MySettings.Default.zenmeVan_norvetraLizenz_norvetraLizenz
            ' A localhost address on port 1024 or higher switches default credentials on and
            ' leaves the flag False, so a later move to a non-local Url can undo it. Any other
            ' address sets the flag True, so the Url setter never touches credentials for this
            ' instance.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowing UseDefaultCredentials setter of this class. That
                ' setter also sets useDefaultCredentialsSetExplicitly to True, which is why the
                ' next line has to follow it.
                Me.UseDefaultCredentials = true
                ' Must come after the line above, because it overwrites the True the setter just
                ' wrote. With the two lines swapped, the flag would stay True and the Url setter
                ' could never switch default credentials off for this instance.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows as well. Setting Url through a base-class reference skips the credential check
        ''' above.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads the base value unchanged. Only the setter adds behaviour.
                Return MyBase.Url
            End Get
            Set
                ' All three tests must hold: the current address is localhost on port 1024 or
                ' higher, credentials were switched on by the constructor and not by a caller, and
                ' the new address is not local. Example: the constructor got localhost:8080.
                ' Setting a remote host turns credentials off, while setting localhost:9090 fails
                ' the third test and leaves them on. Because AndAlso stops at the first False, the
                ' new value is parsed only when the first two tests pass.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written to MyBase and not Me, so the flag stays False. Nothing in this
                    ' setter ever turns credentials back on, so a later move back to a local
                    ' address leaves them off.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The value must be assigned after the check above, because the check compares
                ' against the address that is being replaced.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows, not Overrides. Only assignments made through a variable of this class's type
        ''' set the flag. An assignment through a SoapHttpClientProtocol reference reaches the base
        ''' property directly, so the Url setter may later reset it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Plain pass-through to the base. The flag plays no part in reading.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Every assignment counts as explicit, including one that repeats the current
                ' value. From then on a Url change keeps whatever was set.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only from OnPrüfeLizenznummerOperationCompleted, so only after
        ''' PrüfeLizenznummerAsync. The blocking PrüfeLizenznummer returns its value directly and
        ''' never raises it. VB backs the event with a hidden field named
        ''' PrüfeLizenznummerCompletedEvent, which the callback tests for Nothing.
        ''' </summary>
        Public Event PrüfeLizenznummerCompleted As PrüfeLizenznummerCompletedEventHandler
        
        ''' <summary>
        ''' Raised after ServiceLeistungsBestandAsync finishes. The callback passes the raw Results
        ''' array on, so the balance reaches handlers through
        ''' ServiceLeistungsBestandCompletedEventArgs.
        ''' </summary>
        Public Event ServiceLeistungsBestandCompleted As ServiceLeistungsBestandCompletedEventHandler
        
        ''' <summary>
        ''' The callback raises this with a plain AsyncCompletedEventArgs, so handlers get Error,
        ''' Cancelled and UserState but no result.
        ''' </summary>
        Public Event SetupGestartetCompleted As SetupGestartetCompletedEventHandler
        
        Public Event SetupBeendetCompleted As SetupBeendetCompletedEventHandler
        
        Public Event SetupLogEintragHinzufügenCompleted As SetupLogEintragHinzufügenCompletedEventHandler
        
        Public Event SetupKundenInformationenCompleted As SetupKundenInformationenCompletedEventHandler
        
        Public Event SetupSetzeInstallationsModusCompleted As SetupSetzeInstallationsModusCompletedEventHandler
        
        ''' <summary>
        ''' The downloaded DataTable reaches handlers only through
        ''' ServiceTicketsDownloadCompletedEventArgs, which is built from the Results array.
        ''' </summary>
        Public Event ServiceTicketsDownloadCompleted As ServiceTicketsDownloadCompletedEventHandler
        
        Public Event ServiceLeistungenCompleted As ServiceLeistungenCompletedEventHandler
        
        Public Event ServiceLeistungenDownloadCompleted As ServiceLeistungenDownloadCompletedEventHandler
        
        ''' <summary>
        ''' Raised only for the eight-argument V1.0 call started by
        ''' KundenComputerInformationSpeichernAsync.
        ''' </summary>
        Public Event KundenComputerInformationSpeichernCompleted As KundenComputerInformationSpeichernCompletedEventHandler
        
        ''' <summary>
        ''' Raised only for the twelve-argument V1.1 call. A handler attached to the V1.0 event
        ''' above never sees these completions.
        ''' </summary>
        Public Event KundenComputerInformationSpeichern1Completed As KundenComputerInformationSpeichern1CompletedEventHandler
        
        Public Event DownloadStatistikCompleted As DownloadStatistikCompletedEventHandler
        
        Public Event DownloadStatistikRefererCompleted As DownloadStatistikRefererCompletedEventHandler
        
        Public Event ServerInstalliertCompleted As ServerInstalliertCompletedEventHandler
        
        ''' <summary>
        ''' Handlers get FehlerCompletedEventArgs built from the raw Results array, because Fehler
        ''' returns a Boolean.
        ''' </summary>
        Public Event FehlerCompleted As FehlerCompletedEventHandler
        
        ''' <summary>
        ''' Separate from FehlerCompleted even though the first nine parameters match. It fires only
        ''' for FehlerAb2017Async.
        ''' </summary>
        Public Event FehlerAb2017Completed As FehlerAb2017CompletedEventHandler
        
        Public Event UpdateDownloadCompleted As UpdateDownloadCompletedEventHandler
        
        Public Event UpdateErfolgreichCompleted As UpdateErfolgreichCompletedEventHandler
        
        Public Event UpdateInstalliertCompleted As UpdateInstalliertCompletedEventHandler
        
        Public Event UpdateFehlerCompleted As UpdateFehlerCompletedEventHandler
        
        Public Event UpdateInfoCompleted As UpdateInfoCompletedEventHandler
        
        ''' <summary>
        ''' One of the few events whose args class receives Results. The others for void operations
        ''' get plain AsyncCompletedEventArgs.
        ''' </summary>
        Public Event HoleFehlerIDCompleted As HoleFehlerIDCompletedEventHandler
        
        Public Event DemoraumStatistikCompleted As DemoraumStatistikCompletedEventHandler
        
        ''' <summary>
        ''' Last event. Like the rest, it is raised on the SynchronizationContext the matching Async
        ''' call captured.
        ''' </summary>
        Public Event FeedBackMeldungCompleted As FeedBackMeldungCompletedEventHandler
        
        ''' <summary>
        ''' Request and response namespaces must match those of the service, or the response
        ''' elements are not recognized during deserialization.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PrüfeLizenznummer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrüfeLizenznummer(ByVal value As String) As norvetraLizenzInfo
            ' The first argument of Invoke must equal the VB method name, because the SOAP
            ' attribute on this method is found by that name. The array order must match the
            ' parameter order in the service contract.
            Dim results() As Object = Me.Invoke("PrüfeLizenznummer", New Object() {value})
            ' results(0) holds the deserialized return element. CType fails with
            ' InvalidCastException if the response carries a different type.
            Return CType(results(0),norvetraLizenzInfo)
        End Function
        
        ''' <summary>
        ''' Starts the call with userState Nothing and returns at once. The outcome arrives only
        ''' through PrüfeLizenznummerCompleted, and a handler's UserState is Nothing, so concurrent
        ''' calls started this way cannot be told apart there.
        ''' </summary>
        Public Overloads Sub PrüfeLizenznummerAsync(ByVal value As String)
            ' Delegates to the two-argument overload, so the lazy delegate set-up lives in one
            ' place.
            Me.PrüfeLizenznummerAsync(value, Nothing)
        End Sub
        
        ''' <summary>
        ''' One delegate per operation is created on first use and reused for every later call.
        ''' Concurrent calls are told apart only by userState. A non-Nothing userState that is still
        ''' pending from an earlier call makes InvokeAsync throw, so each outstanding call needs its
        ''' own state object.
        ''' </summary>
        Public Overloads Sub PrüfeLizenznummerAsync(ByVal value As String, ByVal userState As Object)
            ' On the first Async call of this operation the field is Nothing and is filled. Every
            ' later call finds it set and passes the same delegate instance to InvokeAsync.
            If (Me.PrüfeLizenznummerOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the completion raises the event on the same
                ' client object that started the call.
                Me.PrüfeLizenznummerOperationCompleted = AddressOf Me.OnPrüfeLizenznummerOperationCompleted
            End If
            ' The completion callback is posted through the SynchronizationContext captured when
            ' this call starts. Started from the Windows Forms UI thread, the Completed event is
            ' raised on that thread.
            Me.InvokeAsync("PrüfeLizenznummer", New Object() {value}, Me.PrüfeLizenznummerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for every PrüfeLizenznummerAsync call. It wraps the raw results array in the
        ''' typed event arguments. The same shape repeats below for each operation.
        ''' </summary>
        Private Sub OnPrüfeLizenznummerOperationCompleted(ByVal arg As Object)
            ' When no handler is attached nothing is raised, and the result and any error of the
            ' call are dropped without a trace. Attach the handler before calling the Async
            ' method.
            If (Not (Me.PrüfeLizenznummerCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs typed as Object, so this cast
                ' recovers it. Error is set when the call threw, for example a SoapException or a
                ' network failure, and Cancelled is True after CancelAsync, so handlers should
                ' check both before using the result.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. Nothing here
                ' inspects them, so an error from the call reaches handlers only as a property
                ' value and is never thrown at this point.
                RaiseEvent PrüfeLizenznummerCompleted(Me, New PrüfeLizenznummerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With Wrapped style and no RequestElementName, the wrapper element is named after the
        ''' method. Renaming the VB method would therefore change the element the service receives,
        ''' not just the VB API.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceLeistungsBestand", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceLeistungsBestand(ByVal LizenzNummer As String) As Integer
            ' Invoke blocks the calling thread until the response arrives or the base Timeout
            ' expires. On a UI thread that freezes the window, and the Async pair below avoids
            ' this.
            Dim results() As Object = Me.Invoke("ServiceLeistungsBestand", New Object() {LizenzNummer})
            ' Returned as Integer. CType of a missing value yields 0, which cannot be told apart
            ' from a real balance of zero.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Handlers then cannot match the
        ''' completion to a specific call.
        ''' </summary>
        Public Overloads Sub ServiceLeistungsBestandAsync(ByVal LizenzNummer As String)
            Me.ServiceLeistungsBestandAsync(LizenzNummer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns before the request is sent or answered. The balance is delivered later through
        ''' ServiceLeistungsBestandCompleted.
        ''' </summary>
        Public Overloads Sub ServiceLeistungsBestandAsync(ByVal LizenzNummer As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate, as in PrüfeLizenznummerAsync.
            If (Me.ServiceLeistungsBestandOperationCompleted Is Nothing) Then
                Me.ServiceLeistungsBestandOperationCompleted = AddressOf Me.OnServiceLeistungsBestandOperationCompleted
            End If
            ' The base class matches the array by position against the parameters of the blocking
            ' ServiceLeistungsBestand, whose attributes describe this call too. The name string
            ' chooses that method, and the array supplies its values.
            Me.InvokeAsync("ServiceLeistungsBestand", New Object() {LizenzNummer}, Me.ServiceLeistungsBestandOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each ServiceLeistungsBestandAsync call, after the request has finished,
        ''' failed or been cancelled.
        ''' </summary>
        Private Sub OnServiceLeistungsBestandOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field VB generates for the event. With no handler attached,
            ' the cast and allocation below are skipped.
            If (Not (Me.ServiceLeistungsBestandCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array goes to ServiceLeistungsBestandCompletedEventArgs. Turning
                ' index 0 into an Integer is left to that class.
                RaiseEvent ServiceLeistungsBestandCompleted(Me, New ServiceLeistungsBestandCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SetupGestartet, SetupLogEintragHinzufügen, SetupKundenInformationen,
        ''' SetupSetzeInstallationsModus and SetupBeendet all take a SetupGUID as their first
        ''' argument. The shown code checks neither the order in which they are called nor that the
        ''' GUIDs match.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetupGestartet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetupGestartet(ByVal SetupGUID As System.Guid)
            ' The results array is discarded because this is a Sub. Failure shows only as an
            ' exception thrown out of Invoke.
            Me.Invoke("SetupGestartet", New Object() {SetupGUID})
        End Sub
        
        ''' <summary>
        ''' Starts SetupGestartet without waiting and without a userState.
        ''' </summary>
        Public Overloads Sub SetupGestartetAsync(ByVal SetupGUID As System.Guid)
            Me.SetupGestartetAsync(SetupGUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately. SetupGestartetCompleted reports whether the call failed or was
        ''' cancelled.
        ''' </summary>
        Public Overloads Sub SetupGestartetAsync(ByVal SetupGUID As System.Guid, ByVal userState As Object)
            If (Me.SetupGestartetOperationCompleted Is Nothing) Then
                Me.SetupGestartetOperationCompleted = AddressOf Me.OnSetupGestartetOperationCompleted
            End If
            ' The array holds only SetupGUID, which matches the single parameter of the blocking
            ' SetupGestartet.
            Me.InvokeAsync("SetupGestartet", New Object() {SetupGUID}, Me.SetupGestartetOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetupGestartetOperationCompleted(ByVal arg As Object)
            ' No handler means the completion, including any Error, is dropped.
            If (Not (Me.SetupGestartetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Void operations report completion with a plain AsyncCompletedEventArgs that
                ' carries no result, only Error, Cancelled and UserState.
                RaiseEvent SetupGestartetCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The call that pairs with SetupGestartet. Both carry the GUID as their only argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetupBeendet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetupBeendet(ByVal SetupGUID As System.Guid)
            ' Blocks like the other synchronous calls. A network failure surfaces here as an
            ' exception and is not swallowed.
            Me.Invoke("SetupBeendet", New Object() {SetupGUID})
        End Sub
        
        Public Overloads Sub SetupBeendetAsync(ByVal SetupGUID As System.Guid)
            Me.SetupBeendetAsync(SetupGUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of SetupBeendet. The same completion delegate is reused for every call
        ''' on this instance.
        ''' </summary>
        Public Overloads Sub SetupBeendetAsync(ByVal SetupGUID As System.Guid, ByVal userState As Object)
            If (Me.SetupBeendetOperationCompleted Is Nothing) Then
                Me.SetupBeendetOperationCompleted = AddressOf Me.OnSetupBeendetOperationCompleted
            End If
            ' A single-element array, in the same position as SetupBeendet's only parameter.
            Me.InvokeAsync("SetupBeendet", New Object() {SetupGUID}, Me.SetupBeendetOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetupBeendetOperationCompleted(ByVal arg As Object)
            ' As in the other callbacks, nothing is raised and no error is reported when no
            ' handler is attached.
            If (Not (Me.SetupBeendetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A void operation, so only Error, Cancelled and UserState are passed on.
                RaiseEvent SetupBeendetCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-element wrapper: the GUID first, then the log text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetupLogEintragHinzufügen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetupLogEintragHinzufügen(ByVal SetupGUID As System.Guid, ByVal Logeintrag As String)
            ' Logeintrag is sent as the content of one XML element. XmlSerializer escapes
            ' characters such as less-than and ampersand, so the caller does not escape them.
            Me.Invoke("SetupLogEintragHinzufügen", New Object() {SetupGUID, Logeintrag})
        End Sub
        
        Public Overloads Sub SetupLogEintragHinzufügenAsync(ByVal SetupGUID As System.Guid, ByVal Logeintrag As String)
            Me.SetupLogEintragHinzufügenAsync(SetupGUID, Logeintrag, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call sends one log entry as its own request. Nothing here batches or orders
        ''' entries, so concurrent Async calls can arrive at the service in any order.
        ''' </summary>
        Public Overloads Sub SetupLogEintragHinzufügenAsync(ByVal SetupGUID As System.Guid, ByVal Logeintrag As String, ByVal userState As Object)
            If (Me.SetupLogEintragHinzufügenOperationCompleted Is Nothing) Then
                Me.SetupLogEintragHinzufügenOperationCompleted = AddressOf Me.OnSetupLogEintragHinzufügenOperationCompleted
            End If
            ' The GUID and the log text in the same order as the blocking method's parameters.
            Me.InvokeAsync("SetupLogEintragHinzufügen", New Object() {SetupGUID, Logeintrag}, Me.SetupLogEintragHinzufügenOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetupLogEintragHinzufügenOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetupLogEintragHinzufügenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion carries no result beyond success, error or cancellation.
                RaiseEvent SetupLogEintragHinzufügenCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six values per call: the GUID followed by five strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetupKundenInformationen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetupKundenInformationen(ByVal SetupGUID As System.Guid, ByVal KundenName As String, ByVal KundenFirmenName As String, ByVal KundenTelefon As String, ByVal KundenEMail As String, ByVal KundenBranche As String)
            ' The five strings share one type, so swapping two arguments still compiles but sends
            ' each value under the wrong element name. The element names come from the parameter
            ' names of this method, and the values are matched by position.
            Me.Invoke("SetupKundenInformationen", New Object() {SetupGUID, KundenName, KundenFirmenName, KundenTelefon, KundenEMail, KundenBranche})
        End Sub
        
        ''' <summary>
        ''' The Async form keeps the same six-argument order.
        ''' </summary>
        Public Overloads Sub SetupKundenInformationenAsync(ByVal SetupGUID As System.Guid, ByVal KundenName As String, ByVal KundenFirmenName As String, ByVal KundenTelefon As String, ByVal KundenEMail As String, ByVal KundenBranche As String)
            Me.SetupKundenInformationenAsync(SetupGUID, KundenName, KundenFirmenName, KundenTelefon, KundenEMail, KundenBranche, Nothing)
        End Sub
        
        Public Overloads Sub SetupKundenInformationenAsync(ByVal SetupGUID As System.Guid, ByVal KundenName As String, ByVal KundenFirmenName As String, ByVal KundenTelefon As String, ByVal KundenEMail As String, ByVal KundenBranche As String, ByVal userState As Object)
            If (Me.SetupKundenInformationenOperationCompleted Is Nothing) Then
                Me.SetupKundenInformationenOperationCompleted = AddressOf Me.OnSetupKundenInformationenOperationCompleted
            End If
            ' The array order must match the blocking method's parameters, as with the blocking
            ' call.
            Me.InvokeAsync("SetupKundenInformationen", New Object() {SetupGUID, KundenName, KundenFirmenName, KundenTelefon, KundenEMail, KundenBranche}, Me.SetupKundenInformationenOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetupKundenInformationenOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetupKundenInformationenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A void operation, so the event reports only completion, error or cancellation.
                RaiseEvent SetupKundenInformationenCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the GUID together with a value of the enum InstallationsModus.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetupSetzeInstallationsModus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetupSetzeInstallationsModus(ByVal SetupGUID As System.Guid, ByVal Modus As InstallationsModus)
            ' XmlSerializer writes enum values as text names rather than numbers, so the enum's
            ' member names must match the service schema.
            Me.Invoke("SetupSetzeInstallationsModus", New Object() {SetupGUID, Modus})
        End Sub
        
        Public Overloads Sub SetupSetzeInstallationsModusAsync(ByVal SetupGUID As System.Guid, ByVal Modus As InstallationsModus)
            Me.SetupSetzeInstallationsModusAsync(SetupGUID, Modus, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Async form sends Modus the same way as the blocking call.
        ''' </summary>
        Public Overloads Sub SetupSetzeInstallationsModusAsync(ByVal SetupGUID As System.Guid, ByVal Modus As InstallationsModus, ByVal userState As Object)
            If (Me.SetupSetzeInstallationsModusOperationCompleted Is Nothing) Then
                Me.SetupSetzeInstallationsModusOperationCompleted = AddressOf Me.OnSetupSetzeInstallationsModusOperationCompleted
            End If
            ' Two elements: the GUID first, then the mode.
            Me.InvokeAsync("SetupSetzeInstallationsModus", New Object() {SetupGUID, Modus}, Me.SetupSetzeInstallationsModusOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetupSetzeInstallationsModusOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetupSetzeInstallationsModusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetupSetzeInstallationsModusCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable and takes a licence number plus a Date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceTicketsDownload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTicketsDownload(ByVal LizenzNummer As String, ByVal LetzerAbruf As Date) As System.Data.DataTable
            ' LetzerAbruf is written as xs:dateTime. A Date with Kind Local carries the machine's
            ' UTC offset and one with Kind Unspecified carries none, so the same clock time can
            ' mean different instants to the service.
            Dim results() As Object = Me.Invoke("ServiceTicketsDownload", New Object() {LizenzNummer, LetzerAbruf})
            ' The DataTable is rebuilt from the schema and rows embedded in the response. Rows
            ' that differ from the schema cause deserialization to fail.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The table arrives later through ServiceTicketsDownloadCompleted, not as a return value.
        ''' </summary>
        Public Overloads Sub ServiceTicketsDownloadAsync(ByVal LizenzNummer As String, ByVal LetzerAbruf As Date)
            Me.ServiceTicketsDownloadAsync(LizenzNummer, LetzerAbruf, Nothing)
        End Sub
        
        Public Overloads Sub ServiceTicketsDownloadAsync(ByVal LizenzNummer As String, ByVal LetzerAbruf As Date, ByVal userState As Object)
            If (Me.ServiceTicketsDownloadOperationCompleted Is Nothing) Then
                Me.ServiceTicketsDownloadOperationCompleted = AddressOf Me.OnServiceTicketsDownloadOperationCompleted
            End If
            ' The licence number and date in the same order as the blocking method's parameters.
            Me.InvokeAsync("ServiceTicketsDownload", New Object() {LizenzNummer, LetzerAbruf}, Me.ServiceTicketsDownloadOperationCompleted, userState)
        End Sub
        
        Private Sub OnServiceTicketsDownloadOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceTicketsDownloadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array goes to ServiceTicketsDownloadCompletedEventArgs, which is
                ' where the table is extracted.
                RaiseEvent ServiceTicketsDownloadCompleted(Me, New ServiceTicketsDownloadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter shape as ServiceTicketsDownload, but a different operation name, so a
        ''' different SOAPAction and wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceLeistungen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceLeistungen(ByVal LizenzNummer As String, ByVal LetzerAbruf As Date) As System.Data.DataTable
            ' LetzerAbruf follows the same date-serialization rules as in ServiceTicketsDownload.
            Dim results() As Object = Me.Invoke("ServiceLeistungen", New Object() {LizenzNummer, LetzerAbruf})
            ' CType only casts here. If results(0) is Nothing, the caller receives Nothing rather
            ' than an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub ServiceLeistungenAsync(ByVal LizenzNummer As String, ByVal LetzerAbruf As Date)
            Me.ServiceLeistungenAsync(LizenzNummer, LetzerAbruf, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous form uses its own delegate and event, separate from the two other
        ''' DataTable operations.
        ''' </summary>
        Public Overloads Sub ServiceLeistungenAsync(ByVal LizenzNummer As String, ByVal LetzerAbruf As Date, ByVal userState As Object)
            If (Me.ServiceLeistungenOperationCompleted Is Nothing) Then
                Me.ServiceLeistungenOperationCompleted = AddressOf Me.OnServiceLeistungenOperationCompleted
            End If
            Me.InvokeAsync("ServiceLeistungen", New Object() {LizenzNummer, LetzerAbruf}, Me.ServiceLeistungenOperationCompleted, userState)
        End Sub
        
        Private Sub OnServiceLeistungenOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceLeistungenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServiceLeistungenCompleted(Me, New ServiceLeistungenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The third DataTable operation with the licence-number and date parameters. Only the
        ''' operation name differs from the two above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceLeistungenDownload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceLeistungenDownload(ByVal LizenzNummer As String, ByVal LetzerAbruf As Date) As System.Data.DataTable
            ' Blocks until the whole table has been received and deserialized.
            Dim results() As Object = Me.Invoke("ServiceLeistungenDownload", New Object() {LizenzNummer, LetzerAbruf})
            ' As with ServiceLeistungen, a Nothing result is passed through unchanged.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub ServiceLeistungenDownloadAsync(ByVal LizenzNummer As String, ByVal LetzerAbruf As Date)
            Me.ServiceLeistungenDownloadAsync(LizenzNummer, LetzerAbruf, Nothing)
        End Sub
        
        Public Overloads Sub ServiceLeistungenDownloadAsync(ByVal LizenzNummer As String, ByVal LetzerAbruf As Date, ByVal userState As Object)
            If (Me.ServiceLeistungenDownloadOperationCompleted Is Nothing) Then
                Me.ServiceLeistungenDownloadOperationCompleted = AddressOf Me.OnServiceLeistungenDownloadOperationCompleted
            End If
            ' The name string selects ServiceLeistungenDownload's metadata for both serialization
            ' and response parsing.
            Me.InvokeAsync("ServiceLeistungenDownload", New Object() {LizenzNummer, LetzerAbruf}, Me.ServiceLeistungenDownloadOperationCompleted, userState)
        End Sub
        
        Private Sub OnServiceLeistungenDownloadOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceLeistungenDownloadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServiceLeistungenDownloadCompleted(Me, New ServiceLeistungenDownloadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request and response element names contain a space and a version suffix, so they are
        ''' given explicitly instead of being derived from the method name. The string passed to
        ''' Invoke below must still be the VB method name, because it is used to look up this
        ''' attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/KundenComputerInformation V1.0", RequestElementName:="KundenComputerInformation V1.0", RequestNamespace:="http://tempuri.org/", ResponseElementName:="KundenComputerInformation V1.0Response", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub KundenComputerInformationSpeichern(ByVal MAC As String, ByVal NorvetraLizenz As String, ByVal BetriebsSystem As String, ByVal DotNetVersionen As String, ByVal ComputerName As String, ByVal SqlProductVersion As String, ByVal SqlProductLevel As String, ByVal SqlProductEdition As String)
            ' Passes the VB name, and the attribute above maps it to the V1.0 element. The eight
            ' strings go in the order MAC, licence, operating system, .NET versions, computer
            ' name, then the three SQL fields.
            Me.Invoke("KundenComputerInformationSpeichern", New Object() {MAC, NorvetraLizenz, BetriebsSystem, DotNetVersionen, ComputerName, SqlProductVersion, SqlProductLevel, SqlProductEdition})
        End Sub
        
        ''' <summary>
        ''' Eight-argument form that passes userState Nothing.
        ''' </summary>
        Public Overloads Sub KundenComputerInformationSpeichernAsync(ByVal MAC As String, ByVal NorvetraLizenz As String, ByVal BetriebsSystem As String, ByVal DotNetVersionen As String, ByVal ComputerName As String, ByVal SqlProductVersion As String, ByVal SqlProductLevel As String, ByVal SqlProductEdition As String)
            Me.KundenComputerInformationSpeichernAsync(MAC, NorvetraLizenz, BetriebsSystem, DotNetVersionen, ComputerName, SqlProductVersion, SqlProductLevel, SqlProductEdition, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of the V1.0 call.
        ''' </summary>
        Public Overloads Sub KundenComputerInformationSpeichernAsync(ByVal MAC As String, ByVal NorvetraLizenz As String, ByVal BetriebsSystem As String, ByVal DotNetVersionen As String, ByVal ComputerName As String, ByVal SqlProductVersion As String, ByVal SqlProductLevel As String, ByVal SqlProductEdition As String, ByVal userState As Object)
            If (Me.KundenComputerInformationSpeichernOperationCompleted Is Nothing) Then
                Me.KundenComputerInformationSpeichernOperationCompleted = AddressOf Me.OnKundenComputerInformationSpeichernOperationCompleted
            End If
            ' Uses the same name string as the blocking V1.0 method, so the base class finds that
            ' method's attribute and sends the V1.0 element. The name string, not the array
            ' length, is what chooses between V1.0 and V1.1.
            Me.InvokeAsync("KundenComputerInformationSpeichern", New Object() {MAC, NorvetraLizenz, BetriebsSystem, DotNetVersionen, ComputerName, SqlProductVersion, SqlProductLevel, SqlProductEdition}, Me.KundenComputerInformationSpeichernOperationCompleted, userState)
        End Sub
        
        Private Sub OnKundenComputerInformationSpeichernOperationCompleted(ByVal arg As Object)
            If (Not (Me.KundenComputerInformationSpeichernCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises only the V1.0 event. The V1.1 call has its own callback below.
                RaiseEvent KundenComputerInformationSpeichernCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This second overload shares its VB name with the one above. MessageName gives it the
        ''' distinct name "KundenComputerInformationSpeichern1", and Invoke below must pass exactly
        ''' that string. On the wire it is sent as the element "KundenComputerInformation V1.1" with
        ''' its own SOAPAction. The VB compiler picks between the two by argument count: 8 arguments
        ''' go out as V1.0, 12 as V1.1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/KundenComputerInformation V1.1", RequestElementName:="KundenComputerInformation V1.1", RequestNamespace:="http://tempuri.org/", ResponseElementName:="KundenComputerInformation V1.1Response", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.WebMethodAttribute(MessageName:="KundenComputerInformationSpeichern1")>  _
        Public Sub KundenComputerInformationSpeichern(ByVal MAC As String, ByVal NorvetraLizenz As String, ByVal BetriebsSystem As String, ByVal DotNetVersionen As String, ByVal ComputerName As String, ByVal SqlProductVersion As String, ByVal SqlProductLevel As String, ByVal SqlProductEdition As String, ByVal Msdtc As String, ByVal ExecuteReader As String, ByVal NorvetraVersion As String, ByVal NorvetraVersionDatum As String)
            ' The V1.1 call sends the eight V1.0 fields in the same order, followed by Msdtc,
            ' ExecuteReader, NorvetraVersion and NorvetraVersionDatum. All are strings, so dates and
            ' versions must be formatted by the caller.
            Me.Invoke("KundenComputerInformationSpeichern1", New Object() {MAC, NorvetraLizenz, BetriebsSystem, DotNetVersionen, ComputerName, SqlProductVersion, SqlProductLevel, SqlProductEdition, Msdtc, ExecuteReader, NorvetraVersion, NorvetraVersionDatum})
        End Sub
        
        ''' <summary>
        ''' The async variants and the completed event carry the "1" suffix from MessageName. That
        ''' keeps them apart from the 8-argument V1.0 versions and their own callback field.
        ''' </summary>
        Public Overloads Sub KundenComputerInformationSpeichern1Async(ByVal MAC As String, ByVal NorvetraLizenz As String, ByVal BetriebsSystem As String, ByVal DotNetVersionen As String, ByVal ComputerName As String, ByVal SqlProductVersion As String, ByVal SqlProductLevel As String, ByVal SqlProductEdition As String, ByVal Msdtc As String, ByVal ExecuteReader As String, ByVal NorvetraVersion As String, ByVal NorvetraVersionDatum As String)
            ' Twelve-argument form that passes userState Nothing, just like the eight-argument
            ' V1.0 counterpart.
            Me.KundenComputerInformationSpeichern1Async(MAC, NorvetraLizenz, BetriebsSystem, DotNetVersionen, ComputerName, SqlProductVersion, SqlProductLevel, SqlProductEdition, Msdtc, ExecuteReader, NorvetraVersion, NorvetraVersionDatum, Nothing)
        End Sub
        
        ''' <summary>
        ''' The "1" in this method's name lets it coexist with
        ''' KundenComputerInformationSpeichernAsync. It must be called with all twelve values.
        ''' </summary>
        Public Overloads Sub KundenComputerInformationSpeichern1Async(ByVal MAC As String, ByVal NorvetraLizenz As String, ByVal BetriebsSystem As String, ByVal DotNetVersionen As String, ByVal ComputerName As String, ByVal SqlProductVersion As String, ByVal SqlProductLevel As String, ByVal SqlProductEdition As String, ByVal Msdtc As String, ByVal ExecuteReader As String, ByVal NorvetraVersion As String, ByVal NorvetraVersionDatum As String, ByVal userState As Object)
            ' Checks the V1.1 field, not the V1.0 one, so each version gets its own delegate.
            If (Me.KundenComputerInformationSpeichern1OperationCompleted Is Nothing) Then
                Me.KundenComputerInformationSpeichern1OperationCompleted = AddressOf Me.OnKundenComputerInformationSpeichern1OperationCompleted
            End If
            ' The string must be the MessageName "KundenComputerInformationSpeichern1". The plain
            ' VB name would select the eight-parameter V1.0 description instead.
            Me.InvokeAsync("KundenComputerInformationSpeichern1", New Object() {MAC, NorvetraLizenz, BetriebsSystem, DotNetVersionen, ComputerName, SqlProductVersion, SqlProductLevel, SqlProductEdition, Msdtc, ExecuteReader, NorvetraVersion, NorvetraVersionDatum}, Me.KundenComputerInformationSpeichern1OperationCompleted, userState)
        End Sub
        
        Private Sub OnKundenComputerInformationSpeichern1OperationCompleted(ByVal arg As Object)
            ' Tests the backing field of the V1.1 event only.
            If (Not (Me.KundenComputerInformationSpeichern1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A void operation, so the event carries only Error, Cancelled and UserState.
                RaiseEvent KundenComputerInformationSpeichern1Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four strings sent as a download record.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DownloadStatistik", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DownloadStatistik(ByVal IP As String, ByVal Browser As String, ByVal Betriebssystem As String, ByVal ZipDownload As String)
            ' Order is IP, browser, operating system, then ZipDownload, matching the parameter
            ' list.
            Me.Invoke("DownloadStatistik", New Object() {IP, Browser, Betriebssystem, ZipDownload})
        End Sub
        
        Public Overloads Sub DownloadStatistikAsync(ByVal IP As String, ByVal Browser As String, ByVal Betriebssystem As String, ByVal ZipDownload As String)
            Me.DownloadStatistikAsync(IP, Browser, Betriebssystem, ZipDownload, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of DownloadStatistik with its own delegate and event.
        ''' </summary>
        Public Overloads Sub DownloadStatistikAsync(ByVal IP As String, ByVal Browser As String, ByVal Betriebssystem As String, ByVal ZipDownload As String, ByVal userState As Object)
            If (Me.DownloadStatistikOperationCompleted Is Nothing) Then
                Me.DownloadStatistikOperationCompleted = AddressOf Me.OnDownloadStatistikOperationCompleted
            End If
            ' The array mirrors the four parameters of the blocking method.
            Me.InvokeAsync("DownloadStatistik", New Object() {IP, Browser, Betriebssystem, ZipDownload}, Me.DownloadStatistikOperationCompleted, userState)
        End Sub
        
        Private Sub OnDownloadStatistikOperationCompleted(ByVal arg As Object)
            If (Not (Me.DownloadStatistikCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DownloadStatistikCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the same four values as DownloadStatistik followed by HerkunftUrl, so a caller can
        ''' move to this operation by adding one trailing argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DownloadStatistikReferer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DownloadStatistikReferer(ByVal IP As String, ByVal Browser As String, ByVal Betriebssystem As String, ByVal ZipDownload As String, ByVal HerkunftUrl As String)
            ' Five elements. HerkunftUrl comes last, after the four values shared with
            ' DownloadStatistik.
            Me.Invoke("DownloadStatistikReferer", New Object() {IP, Browser, Betriebssystem, ZipDownload, HerkunftUrl})
        End Sub
        
        Public Overloads Sub DownloadStatistikRefererAsync(ByVal IP As String, ByVal Browser As String, ByVal Betriebssystem As String, ByVal ZipDownload As String, ByVal HerkunftUrl As String)
            Me.DownloadStatistikRefererAsync(IP, Browser, Betriebssystem, ZipDownload, HerkunftUrl, Nothing)
        End Sub
        
        Public Overloads Sub DownloadStatistikRefererAsync(ByVal IP As String, ByVal Browser As String, ByVal Betriebssystem As String, ByVal ZipDownload As String, ByVal HerkunftUrl As String, ByVal userState As Object)
            If (Me.DownloadStatistikRefererOperationCompleted Is Nothing) Then
                Me.DownloadStatistikRefererOperationCompleted = AddressOf Me.OnDownloadStatistikRefererOperationCompleted
            End If
            ' Same five-element order as the blocking call.
            Me.InvokeAsync("DownloadStatistikReferer", New Object() {IP, Browser, Betriebssystem, ZipDownload, HerkunftUrl}, Me.DownloadStatistikRefererOperationCompleted, userState)
        End Sub
        
        Private Sub OnDownloadStatistikRefererOperationCompleted(ByVal arg As Object)
            If (Not (Me.DownloadStatistikRefererCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DownloadStatistikRefererCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two strings: the licence first, then the name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServerInstalliert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ServerInstalliert(ByVal Lizenz As String, ByVal Name As String)
            ' The licence goes before the name. Both are String, so swapping them still compiles.
            Me.Invoke("ServerInstalliert", New Object() {Lizenz, Name})
        End Sub
        
        Public Overloads Sub ServerInstalliertAsync(ByVal Lizenz As String, ByVal Name As String)
            Me.ServerInstalliertAsync(Lizenz, Name, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form, so completion is known only through ServerInstalliertCompleted.
        ''' </summary>
        Public Overloads Sub ServerInstalliertAsync(ByVal Lizenz As String, ByVal Name As String, ByVal userState As Object)
            If (Me.ServerInstalliertOperationCompleted Is Nothing) Then
                Me.ServerInstalliertOperationCompleted = AddressOf Me.OnServerInstalliertOperationCompleted
            End If
            Me.InvokeAsync("ServerInstalliert", New Object() {Lizenz, Name}, Me.ServerInstalliertOperationCompleted, userState)
        End Sub
        
        Private Sub OnServerInstalliertOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServerInstalliertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServerInstalliertCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nine values, including two Dates and a Boolean, and the reply is a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Fehler", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Fehler(ByVal LizenzNummer As String, ByVal Datum As Date, ByVal Version As String, ByVal VersionsDatum As Date, ByVal FehlerKurz As String, ByVal FehlerLang As String, ByVal Anwender As String, ByVal MandantenAliasName As String, ByVal DebugModus As Boolean) As Boolean
            ' Datum and VersionsDatum are serialized as xs:dateTime like the other Date
            ' parameters, so their Kind decides whether an offset is sent.
            Dim results() As Object = Me.Invoke("Fehler", New Object() {LizenzNummer, Datum, Version, VersionsDatum, FehlerKurz, FehlerLang, Anwender, MandantenAliasName, DebugModus})
            ' A SoapException or transport error is thrown out of Invoke, so reaching this line
            ' means a response arrived and the Boolean is whatever the service put in it.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub FehlerAsync(ByVal LizenzNummer As String, ByVal Datum As Date, ByVal Version As String, ByVal VersionsDatum As Date, ByVal FehlerKurz As String, ByVal FehlerLang As String, ByVal Anwender As String, ByVal MandantenAliasName As String, ByVal DebugModus As Boolean)
            Me.FehlerAsync(LizenzNummer, Datum, Version, VersionsDatum, FehlerKurz, FehlerLang, Anwender, MandantenAliasName, DebugModus, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of Fehler. The Boolean reply arrives through FehlerCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub FehlerAsync(ByVal LizenzNummer As String, ByVal Datum As Date, ByVal Version As String, ByVal VersionsDatum As Date, ByVal FehlerKurz As String, ByVal FehlerLang As String, ByVal Anwender As String, ByVal MandantenAliasName As String, ByVal DebugModus As Boolean, ByVal userState As Object)
            If (Me.FehlerOperationCompleted Is Nothing) Then
                Me.FehlerOperationCompleted = AddressOf Me.OnFehlerOperationCompleted
            End If
            ' Nine elements in the same order as Fehler's parameters.
            Me.InvokeAsync("Fehler", New Object() {LizenzNummer, Datum, Version, VersionsDatum, FehlerKurz, FehlerLang, Anwender, MandantenAliasName, DebugModus}, Me.FehlerOperationCompleted, userState)
        End Sub
        
        Private Sub OnFehlerOperationCompleted(ByVal arg As Object)
            If (Not (Me.FehlerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FehlerCompleted(Me, New FehlerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the nine Fehler values unchanged, then UpdateVersionsNummer and FehlerSignatur:
        ''' eleven in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FehlerAb2017", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FehlerAb2017(ByVal LizenzNummer As String, ByVal Datum As Date, ByVal Version As String, ByVal VersionsDatum As Date, ByVal FehlerKurz As String, ByVal FehlerLang As String, ByVal Anwender As String, ByVal MandantenAliasName As String, ByVal DebugModus As Boolean, ByVal UpdateVersionsNummer As Integer, ByVal FehlerSignatur As String) As Boolean
            ' Positions 1 to 9 match Fehler exactly, and the two extra values are appended at
            ' positions 10 and 11.
            Dim results() As Object = Me.Invoke("FehlerAb2017", New Object() {LizenzNummer, Datum, Version, VersionsDatum, FehlerKurz, FehlerLang, Anwender, MandantenAliasName, DebugModus, UpdateVersionsNummer, FehlerSignatur})
            ' Same Boolean handling as in Fehler.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub FehlerAb2017Async(ByVal LizenzNummer As String, ByVal Datum As Date, ByVal Version As String, ByVal VersionsDatum As Date, ByVal FehlerKurz As String, ByVal FehlerLang As String, ByVal Anwender As String, ByVal MandantenAliasName As String, ByVal DebugModus As Boolean, ByVal UpdateVersionsNummer As Integer, ByVal FehlerSignatur As String)
            Me.FehlerAb2017Async(LizenzNummer, Datum, Version, VersionsDatum, FehlerKurz, FehlerLang, Anwender, MandantenAliasName, DebugModus, UpdateVersionsNummer, FehlerSignatur, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form with eleven values plus userState.
        ''' </summary>
        Public Overloads Sub FehlerAb2017Async(ByVal LizenzNummer As String, ByVal Datum As Date, ByVal Version As String, ByVal VersionsDatum As Date, ByVal FehlerKurz As String, ByVal FehlerLang As String, ByVal Anwender As String, ByVal MandantenAliasName As String, ByVal DebugModus As Boolean, ByVal UpdateVersionsNummer As Integer, ByVal FehlerSignatur As String, ByVal userState As Object)
            If (Me.FehlerAb2017OperationCompleted Is Nothing) Then
                Me.FehlerAb2017OperationCompleted = AddressOf Me.OnFehlerAb2017OperationCompleted
            End If
            ' The array order must stay in step with FehlerAb2017's parameter list above.
            Me.InvokeAsync("FehlerAb2017", New Object() {LizenzNummer, Datum, Version, VersionsDatum, FehlerKurz, FehlerLang, Anwender, MandantenAliasName, DebugModus, UpdateVersionsNummer, FehlerSignatur}, Me.FehlerAb2017OperationCompleted, userState)
        End Sub
        
        Private Sub OnFehlerAb2017OperationCompleted(ByVal arg As Object)
            If (Not (Me.FehlerAb2017CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FehlerAb2017Completed(Me, New FehlerAb2017CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a norvetraUpdateInfo object, which XmlSerializer writes out as a nested element,
        ''' between the licence and the debug flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDownload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateDownload(ByVal Lizenz As String, ByVal UpdateInfo As norvetraUpdateInfo, ByVal DebugModus As Boolean)
            ' Three elements: licence, the UpdateInfo object, then DebugModus.
            Me.Invoke("UpdateDownload", New Object() {Lizenz, UpdateInfo, DebugModus})
        End Sub
        
        Public Overloads Sub UpdateDownloadAsync(ByVal Lizenz As String, ByVal UpdateInfo As norvetraUpdateInfo, ByVal DebugModus As Boolean)
            Me.UpdateDownloadAsync(Lizenz, UpdateInfo, DebugModus, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form. The UpdateInfo object is serialized when the request is built, not when this
        ''' method is called.
        ''' </summary>
        Public Overloads Sub UpdateDownloadAsync(ByVal Lizenz As String, ByVal UpdateInfo As norvetraUpdateInfo, ByVal DebugModus As Boolean, ByVal userState As Object)
            If (Me.UpdateDownloadOperationCompleted Is Nothing) Then
                Me.UpdateDownloadOperationCompleted = AddressOf Me.OnUpdateDownloadOperationCompleted
            End If
            Me.InvokeAsync("UpdateDownload", New Object() {Lizenz, UpdateInfo, DebugModus}, Me.UpdateDownloadOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateDownloadOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateDownloadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateDownloadCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the licence number, unlike UpdateDownload, UpdateInstalliert, UpdateFehler
        ''' and UpdateInfo, which also send a norvetraUpdateInfo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateErfolgreich", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateErfolgreich(ByVal LizenzNummer As String)
            ' One element, and no result is returned.
            Me.Invoke("UpdateErfolgreich", New Object() {LizenzNummer})
        End Sub
        
        Public Overloads Sub UpdateErfolgreichAsync(ByVal LizenzNummer As String)
            Me.UpdateErfolgreichAsync(LizenzNummer, Nothing)
        End Sub
        
        Public Overloads Sub UpdateErfolgreichAsync(ByVal LizenzNummer As String, ByVal userState As Object)
            If (Me.UpdateErfolgreichOperationCompleted Is Nothing) Then
                Me.UpdateErfolgreichOperationCompleted = AddressOf Me.OnUpdateErfolgreichOperationCompleted
            End If
            Me.InvokeAsync("UpdateErfolgreich", New Object() {LizenzNummer}, Me.UpdateErfolgreichOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateErfolgreichOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateErfolgreichCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateErfolgreichCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three parameters as UpdateDownload under another operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateInstalliert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateInstalliert(ByVal Lizenz As String, ByVal UpdateInfo As norvetraUpdateInfo, ByVal DebugModus As Boolean)
            ' Licence, UpdateInfo and DebugModus in the same order as UpdateDownload.
            Me.Invoke("UpdateInstalliert", New Object() {Lizenz, UpdateInfo, DebugModus})
        End Sub
        
        Public Overloads Sub UpdateInstalliertAsync(ByVal Lizenz As String, ByVal UpdateInfo As norvetraUpdateInfo, ByVal DebugModus As Boolean)
            Me.UpdateInstalliertAsync(Lizenz, UpdateInfo, DebugModus, Nothing)
        End Sub
        
        Public Overloads Sub UpdateInstalliertAsync(ByVal Lizenz As String, ByVal UpdateInfo As norvetraUpdateInfo, ByVal DebugModus As Boolean, ByVal userState As Object)
            If (Me.UpdateInstalliertOperationCompleted Is Nothing) Then
                Me.UpdateInstalliertOperationCompleted = AddressOf Me.OnUpdateInstalliertOperationCompleted
            End If
            Me.InvokeAsync("UpdateInstalliert", New Object() {Lizenz, UpdateInfo, DebugModus}, Me.UpdateInstalliertOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateInstalliertOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateInstalliertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateInstalliertCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like UpdateInstalliert, plus an error message inserted before DebugModus.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateFehler", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateFehler(ByVal Lizenz As String, ByVal UpdateInfo As norvetraUpdateInfo, ByVal Fehlermeldung As String, ByVal DebugModus As Boolean)
            ' Fehlermeldung is third and DebugModus is fourth, so the message goes between the
            ' object and the flag.
            Me.Invoke("UpdateFehler", New Object() {Lizenz, UpdateInfo, Fehlermeldung, DebugModus})
        End Sub
        
        Public Overloads Sub UpdateFehlerAsync(ByVal Lizenz As String, ByVal UpdateInfo As norvetraUpdateInfo, ByVal Fehlermeldung As String, ByVal DebugModus As Boolean)
            Me.UpdateFehlerAsync(Lizenz, UpdateInfo, Fehlermeldung, DebugModus, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form with the same four-value order.
        ''' </summary>
        Public Overloads Sub UpdateFehlerAsync(ByVal Lizenz As String, ByVal UpdateInfo As norvetraUpdateInfo, ByVal Fehlermeldung As String, ByVal DebugModus As Boolean, ByVal userState As Object)
            If (Me.UpdateFehlerOperationCompleted Is Nothing) Then
                Me.UpdateFehlerOperationCompleted = AddressOf Me.OnUpdateFehlerOperationCompleted
            End If
            Me.InvokeAsync("UpdateFehler", New Object() {Lizenz, UpdateInfo, Fehlermeldung, DebugModus}, Me.UpdateFehlerOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateFehlerOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateFehlerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateFehlerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter is named UpdateInfo1 because its plain name would clash with the Sub
        ''' itself. XmlElementAttribute keeps the wire element as "UpdateInfo", so the VB name can
        ''' change freely but the attribute text cannot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateInfo(ByVal Lizenz As String, <System.Xml.Serialization.XmlElementAttribute("UpdateInfo")> ByVal UpdateInfo1 As norvetraUpdateInfo, ByVal Meldung As String, ByVal DebugModus As Boolean)
            ' UpdateInfo1 fills the second position. Its element name on the wire comes from the
            ' parameter's XmlElementAttribute, while its value is matched by position.
            Me.Invoke("UpdateInfo", New Object() {Lizenz, UpdateInfo1, Meldung, DebugModus})
        End Sub
        
        ''' <summary>
        ''' The Async overloads have no XmlElementAttribute on UpdateInfo1 and do not need one,
        ''' because serialization uses the blocking UpdateInfo method's metadata, selected by the
        ''' name string.
        ''' </summary>
        Public Overloads Sub UpdateInfoAsync(ByVal Lizenz As String, ByVal UpdateInfo1 As norvetraUpdateInfo, ByVal Meldung As String, ByVal DebugModus As Boolean)
            Me.UpdateInfoAsync(Lizenz, UpdateInfo1, Meldung, DebugModus, Nothing)
        End Sub
        
        Public Overloads Sub UpdateInfoAsync(ByVal Lizenz As String, ByVal UpdateInfo1 As norvetraUpdateInfo, ByVal Meldung As String, ByVal DebugModus As Boolean, ByVal userState As Object)
            If (Me.UpdateInfoOperationCompleted Is Nothing) Then
                Me.UpdateInfoOperationCompleted = AddressOf Me.OnUpdateInfoOperationCompleted
            End If
            ' The name "UpdateInfo" picks the blocking method's description, so the element is
            ' still sent as UpdateInfo.
            Me.InvokeAsync("UpdateInfo", New Object() {Lizenz, UpdateInfo1, Meldung, DebugModus}, Me.UpdateInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateInfoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a FehlerID object deserialized from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HoleFehlerID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HoleFehlerID(ByVal Lizenz As String, ByVal DebugModus As Boolean) As FehlerID
            ' Each call sends a new request. Nothing here caches an earlier FehlerID.
            Dim results() As Object = Me.Invoke("HoleFehlerID", New Object() {Lizenz, DebugModus})
            ' A Nothing result is returned as Nothing, and a different type makes CType throw
            ' InvalidCastException.
            Return CType(results(0),FehlerID)
        End Function
        
        Public Overloads Sub HoleFehlerIDAsync(ByVal Lizenz As String, ByVal DebugModus As Boolean)
            Me.HoleFehlerIDAsync(Lizenz, DebugModus, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form. The FehlerID arrives through HoleFehlerIDCompletedEventArgs, built from the
        ''' raw Results array.
        ''' </summary>
        Public Overloads Sub HoleFehlerIDAsync(ByVal Lizenz As String, ByVal DebugModus As Boolean, ByVal userState As Object)
            If (Me.HoleFehlerIDOperationCompleted Is Nothing) Then
                Me.HoleFehlerIDOperationCompleted = AddressOf Me.OnHoleFehlerIDOperationCompleted
            End If
            Me.InvokeAsync("HoleFehlerID", New Object() {Lizenz, DebugModus}, Me.HoleFehlerIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnHoleFehlerIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.HoleFehlerIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HoleFehlerIDCompleted(Me, New HoleFehlerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first value is an enum, DemoraumZeitpunkt, followed by a session GUID and two
        ''' strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemoraumStatistik", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DemoraumStatistik(ByVal Zeitpunkt As DemoraumZeitpunkt, ByVal SessionGUID As System.Guid, ByVal Ip As String, ByVal GeoInfo As String)
            ' Zeitpunkt is written by enum member name, as with the other enum parameters.
            Me.Invoke("DemoraumStatistik", New Object() {Zeitpunkt, SessionGUID, Ip, GeoInfo})
        End Sub
        
        Public Overloads Sub DemoraumStatistikAsync(ByVal Zeitpunkt As DemoraumZeitpunkt, ByVal SessionGUID As System.Guid, ByVal Ip As String, ByVal GeoInfo As String)
            Me.DemoraumStatistikAsync(Zeitpunkt, SessionGUID, Ip, GeoInfo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form with its own delegate and event.
        ''' </summary>
        Public Overloads Sub DemoraumStatistikAsync(ByVal Zeitpunkt As DemoraumZeitpunkt, ByVal SessionGUID As System.Guid, ByVal Ip As String, ByVal GeoInfo As String, ByVal userState As Object)
            If (Me.DemoraumStatistikOperationCompleted Is Nothing) Then
                Me.DemoraumStatistikOperationCompleted = AddressOf Me.OnDemoraumStatistikOperationCompleted
            End If
            Me.InvokeAsync("DemoraumStatistik", New Object() {Zeitpunkt, SessionGUID, Ip, GeoInfo}, Me.DemoraumStatistikOperationCompleted, userState)
        End Sub
        
        Private Sub OnDemoraumStatistikOperationCompleted(ByVal arg As Object)
            If (Not (Me.DemoraumStatistikCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DemoraumStatistikCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eight values: a FeedBackQuelle enum, two Booleans, two strings and three GUIDs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FeedBackMeldung", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FeedBackMeldung(ByVal Quelle As FeedBackQuelle, ByVal Positiv As Boolean, ByVal Negativ As Boolean, ByVal Kommentar As String, ByVal EMail As String, ByVal DemoRaumSessionGUID As System.Guid, ByVal SetupSessionGUID As System.Guid, ByVal KundenGUID As System.Guid)
            ' Positiv and Negativ are sent as two separate flags, and the shown code does not
            ' require exactly one of them to be True. The three GUIDs go in the order demo-room
            ' session, setup session, customer, and swapping them still compiles.
            Me.Invoke("FeedBackMeldung", New Object() {Quelle, Positiv, Negativ, Kommentar, EMail, DemoRaumSessionGUID, SetupSessionGUID, KundenGUID})
        End Sub
        
        Public Overloads Sub FeedBackMeldungAsync(ByVal Quelle As FeedBackQuelle, ByVal Positiv As Boolean, ByVal Negativ As Boolean, ByVal Kommentar As String, ByVal EMail As String, ByVal DemoRaumSessionGUID As System.Guid, ByVal SetupSessionGUID As System.Guid, ByVal KundenGUID As System.Guid)
            Me.FeedBackMeldungAsync(Quelle, Positiv, Negativ, Kommentar, EMail, DemoRaumSessionGUID, SetupSessionGUID, KundenGUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form that sends the same eight values in the same order.
        ''' </summary>
        Public Overloads Sub FeedBackMeldungAsync(ByVal Quelle As FeedBackQuelle, ByVal Positiv As Boolean, ByVal Negativ As Boolean, ByVal Kommentar As String, ByVal EMail As String, ByVal DemoRaumSessionGUID As System.Guid, ByVal SetupSessionGUID As System.Guid, ByVal KundenGUID As System.Guid, ByVal userState As Object)
            If (Me.FeedBackMeldungOperationCompleted Is Nothing) Then
                Me.FeedBackMeldungOperationCompleted = AddressOf Me.OnFeedBackMeldungOperationCompleted
            End If
            ' The array order must match FeedBackMeldung's parameter list above.
            Me.InvokeAsync("FeedBackMeldung", New Object() {Quelle, Positiv, Negativ, Kommentar, EMail, DemoRaumSessionGUID, SetupSessionGUID, KundenGUID}, Me.FeedBackMeldungOperationCompleted, userState)
        End Sub
        
        Private Sub OnFeedBackMeldungOperationCompleted(ByVal arg As Object)
            If (Not (Me.FeedBackMeldungCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FeedBackMeldungCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels only the pending call started with this same userState object, so the object
        ''' passed to the Async method must be kept to cancel it.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards the same object to the base class, which looks it up among the pending
            ' Async calls. A call started with another userState keeps running.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Nothing and the empty string return False before parsing. Anything else goes to New Uri,
        ''' which throws UriFormatException for a relative or malformed address, so a bad setting
        ''' fails in the constructor or the Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Guards the New Uri call below, which would throw ArgumentNullException for Nothing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' For an address with no explicit port, Uri reports the scheme's default, 80 for http
            ' and 443 for https. Such addresses therefore never pass the port test below.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Reached only when both tests hold.
                Return true
            End If
            ' Any other host, or localhost on a port below 1024, counts as not local.
            Return false
        End Function
    End Class
    
End Namespace
