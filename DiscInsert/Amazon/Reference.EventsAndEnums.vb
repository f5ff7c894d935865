' Carries the outcome of asynchronous calls to a remote commerce web service back to completion
' handlers. It also declares the handler delegates and the value enumerations that the service's
' request and response types serialize. Each event-args class keeps the results array it receives
' when a call finishes and passes the error, cancellation flag and caller state to
' AsyncCompletedEventArgs. Its typed Result first rethrows any failure and then casts the array's
' first element. Where an enum member carries an XmlEnumAttribute, XmlSerializer writes that text
' instead of the member name, so AudienceRating.PG13 travels as "PG-13" and Item12 as "12".
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Amazon
    
    ''' <summary>
    ''' Completion arguments for a seller lookup, received through SellerLookupCompletedEventHandler
    ''' together with the sender; because the only constructor is Friend, code outside this assembly
    ''' can read these values but cannot create an instance or subclass one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SellerLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values exactly as passed to the constructor; no member but Result reads
        ''' it, and only index 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array may be Nothing when exception is set or cancelled is True, because Result
        ''' throws in those cases before it indexes the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception, cancelled and userState and exposes them as Error,
            ' Cancelled and UserState; Visual Basic requires this call to be the first statement
            ' of the constructor.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference rather than a copy, so a later change to an element of
            ' the caller's array shows through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SellerLookupResponse
            Get
                ' Throws a TargetInvocationException whose InnerException is Error when the call
                ' failed, and otherwise an InvalidOperationException when it was cancelled, so
                ' only a successful call reaches the cast below.
                Me.RaiseExceptionIfNecessary
                ' With results = {response}, this returns that response; an empty array raises
                ' IndexOutOfRangeException, a Nothing element returns Nothing, and an element of
                ' another type raises InvalidCastException.
                Return CType(Me.results(0),SellerLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CartGetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Follows the same one-slot rule: the element at index 0 must be a CartGetResponse, and
        ''' any later elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is the object the caller supplied when starting the call; it lets one handler
        ''' tell several cart reads in flight apart, since each of them completes with this same
        ''' argument type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CartGetResponse
            Get
                ' The check runs when Result is read, not in the constructor, so a handler can
                ' inspect Error and Cancelled freely; only reading Result raises the exception,
                ' inside the handler's own code.
                Me.RaiseExceptionIfNecessary
                ' After a failed read (exception set, results Nothing) this line is never reached,
                ' so no NullReferenceException can come from the empty field.
                Return CType(Me.results(0),CartGetResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CartAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply for an add-to-cart call; it is Nothing only in the failed or cancelled cases,
        ''' where Result throws before touching it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Raised per call, so overlapping add requests each get their own instance, with their own
        ''' results array and userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CartAddResponse
            Get
                ' To avoid exceptions, a handler can test e.Error IsNot Nothing and then
                ' e.Cancelled before reading Result, which takes the same decision in the same
                ' order.
                Me.RaiseExceptionIfNecessary
                ' CType on an Object element is a reference conversion and builds no new object,
                ' so repeated reads return the same CartAddResponse instance.
                Return CType(Me.results(0),CartAddResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CartCreateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply for a cart creation; as with the other classes here, it is set once in the
        ''' constructor and has no setter.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Arguments arrive as results, exception, cancelled, userState, but only the last three go
        ''' to the base class; swapping any two in a caller would mislabel the error or the state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CartCreateResponse
            Get
                ' Nothing is cached: after a failure every read of Result throws again, so
                ' catching once and reading a second time does not recover a value.
                Me.RaiseExceptionIfNecessary
                ' When the call succeeded, results(0) is the CartCreateResponse the service
                ' returned, handed to the handler unchanged.
                Return CType(Me.results(0),CartCreateResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CartModifyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 is expected to hold a CartModifyResponse; a different type there surfaces only
        ''' when Result is read, as an InvalidCastException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Error takes precedence over cancellation: with exception set and cancelled True, Result
        ''' raises TargetInvocationException rather than InvalidOperationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CartModifyResponse
            Get
                ' DebuggerStepThroughAttribute on the class makes the debugger step over this
                ' getter, so an exception thrown here appears at the handler line that read
                ' Result.
                Me.RaiseExceptionIfNecessary
                ' The original fault stays reachable as the InnerException of the
                ' TargetInvocationException thrown just above, so a handler that catches it can
                ' still inspect the underlying error.
                Return CType(Me.results(0),CartModifyResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CartClearCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply to a clear-cart call, kept as Object until Result casts it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' cancelled = True with exception = Nothing still makes Result throw
        ''' InvalidOperationException, so a cancelled clear never yields a reply.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CartClearResponse
            Get
                ' The base check reads only the stored Error and Cancelled values, so the outcome
                ' for one instance is fixed at construction and every read gives the same result.
                Me.RaiseExceptionIfNecessary
                ' On success the CartClearResponse at index 0 is returned as is.
                Return CType(Me.results(0),CartClearResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TransactionLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result reads only index 0, so any extra elements passed in are kept but never read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can call this constructor, which fixes what a
        ''' TransactionLookupCompletedEventHandler receives.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TransactionLookupResponse
            Get
                ' A handler reading Result without a Try block lets a failed lookup's exception
                ' leave the handler; checking Error first avoids that.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {r} with r a TransactionLookupResponse, exception Nothing and
                ' cancelled False returns r; results = {} raises IndexOutOfRangeException here.
                Return CType(Me.results(0),TransactionLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SellerListingSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply to a listing search, delivered through
        ''' SellerListingSearchCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does no checks of its own; a mismatch between the array and the response
        ''' type is only found when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SellerListingSearchResponse
            Get
                ' UserState, inherited from the base class, stays readable even when this check
                ' throws, so a handler can still match a failed search to its request.
                Me.RaiseExceptionIfNecessary
                ' A Nothing first element passes through CType as Nothing, so a handler should
                ' test the returned value before using its members.
                Return CType(Me.results(0),SellerListingSearchResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SellerListingLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply to a single-listing lookup, at index 0 of this array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' results, exception and cancelled together describe one finished call; the base class has
        ''' no setters for them, so they cannot change after construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SellerListingLookupResponse
            Get
                ' Because the check throws before the index, an array left as Nothing after a
                ' failure never leads to a NullReferenceException here.
                Me.RaiseExceptionIfNecessary
                ' Returns the TagLookupResponse-free listing reply: a successful call yields the
                ' SellerListingLookupResponse at index 0.
                Return CType(Me.results(0),SellerListingLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TagLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply to a tag lookup, stored untyped until Result casts it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState can be any object, Nothing included; it is passed to the base class untouched
        ''' and never read here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TagLookupResponse
            Get
                ' Reading Result on a cancelled lookup throws InvalidOperationException even
                ' though no error occurred, so a handler should check Cancelled before treating
                ' the event as a failure.
                Me.RaiseExceptionIfNecessary
                ' The element at index 0 must be a TagLookupResponse; no other element is looked
                ' at.
                Return CType(Me.results(0),TagLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class MultiOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply to a combined call, stored as a single MultiOperationResponse at index 0
        ''' rather than one element per operation.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Like the other constructors here, it only forwards state; neither the array's length nor
        ''' its contents are checked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MultiOperationResponse
            Get
                ' One failure in the combined call is reported here as one exception, with the
                ' original error held in its InnerException.
                Me.RaiseExceptionIfNecessary
                ' Returns the MultiOperationResponse at index 0; any elements after it are
                ' ignored.
                Return CType(Me.results(0),MultiOperationResponse)
            End Get
        End Property
    End Class
End Namespace

Namespace Amazon
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum AudienceRating
        
        '''<remarks/>
        G
        
        '''<remarks/>
        PG
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("PG-13")>  _
        PG13
        
        '''<remarks/>
        R
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("NC-17")>  _
        NC17
        
        '''<remarks/>
        NR
        
        '''<remarks/>
        Unrated
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("6")>  _
        Item6
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("12")>  _
        Item12
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("16")>  _
        Item16
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("18")>  _
        Item18
        
        '''<remarks/>
        FamilyViewing
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub BrowseNodeLookupCompletedEventHandler(ByVal sender As Object, ByVal e As BrowseNodeLookupCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub CartAddCompletedEventHandler(ByVal sender As Object, ByVal e As CartAddCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub CartClearCompletedEventHandler(ByVal sender As Object, ByVal e As CartClearCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub CartCreateCompletedEventHandler(ByVal sender As Object, ByVal e As CartCreateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub CartGetCompletedEventHandler(ByVal sender As Object, ByVal e As CartGetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub CartModifyCompletedEventHandler(ByVal sender As Object, ByVal e As CartModifyCompletedEventArgs)
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum CartModifyRequestItemAction
        
        '''<remarks/>
        MoveToCart
        
        '''<remarks/>
        SaveForLater
    End Enum
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum Condition
        
        '''<remarks/>
        All
        
        '''<remarks/>
        [New]
        
        '''<remarks/>
        Used
        
        '''<remarks/>
        Collectible
        
        '''<remarks/>
        Refurbished
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub CustomerContentLookupCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerContentLookupCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub CustomerContentSearchCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerContentSearchCompletedEventArgs)
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum DeliveryMethod
        
        '''<remarks/>
        Ship
        
        '''<remarks/>
        ISPU
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub HelpCompletedEventHandler(ByVal sender As Object, ByVal e As HelpCompletedEventArgs)
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum HelpRequestHelpType
        
        '''<remarks/>
        Operation
        
        '''<remarks/>
        ResponseGroup
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub ItemLookupCompletedEventHandler(ByVal sender As Object, ByVal e As ItemLookupCompletedEventArgs)
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum ItemLookupRequestIdType
        
        '''<remarks/>
        ASIN
        
        '''<remarks/>
        UPC
        
        '''<remarks/>
        SKU
        
        '''<remarks/>
        EAN
        
        '''<remarks/>
        ISBN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub ItemSearchCompletedEventHandler(ByVal sender As Object, ByVal e As ItemSearchCompletedEventArgs)
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum ItemSearchRequestAvailability
        
        '''<remarks/>
        Available
    End Enum
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum ListListType
        
        '''<remarks/>
        WishList
        
        '''<remarks/>
        WeddingRegistry
        
        '''<remarks/>
        BabyRegistry
        
        '''<remarks/>
        Listmania
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub ListLookupCompletedEventHandler(ByVal sender As Object, ByVal e As ListLookupCompletedEventArgs)
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum ListLookupRequestListType
        
        '''<remarks/>
        WishList
        
        '''<remarks/>
        Listmania
        
        '''<remarks/>
        WeddingRegistry
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub ListSearchCompletedEventHandler(ByVal sender As Object, ByVal e As ListSearchCompletedEventArgs)
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum ListSearchRequestListType
        
        '''<remarks/>
        WishList
        
        '''<remarks/>
        WeddingRegistry
        
        '''<remarks/>
        BabyRegistry
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub MultiOperationCompletedEventHandler(ByVal sender As Object, ByVal e As MultiOperationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub SellerListingLookupCompletedEventHandler(ByVal sender As Object, ByVal e As SellerListingLookupCompletedEventArgs)
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum SellerListingLookupRequestIdType
        
        '''<remarks/>
        Exchange
        
        '''<remarks/>
        Listing
        
        '''<remarks/>
        ASIN
        
        '''<remarks/>
        SKU
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub SellerListingSearchCompletedEventHandler(ByVal sender As Object, ByVal e As SellerListingSearchCompletedEventArgs)
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum SellerListingSearchRequestOfferStatus
        
        '''<remarks/>
        Open
        
        '''<remarks/>
        Closed
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub SellerLookupCompletedEventHandler(ByVal sender As Object, ByVal e As SellerLookupCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub SimilarityLookupCompletedEventHandler(ByVal sender As Object, ByVal e As SimilarityLookupCompletedEventArgs)
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum SimilarityLookupRequestSimilarityType
        
        '''<remarks/>
        Intersection
        
        '''<remarks/>
        Random
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub TagLookupCompletedEventHandler(ByVal sender As Object, ByVal e As TagLookupCompletedEventArgs)
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2007-10-29", AnonymousType:=true)>  _
    Public Enum TagTagType
        
        '''<remarks/>
        Item
        
        '''<remarks/>
        ListmaniaList
        
        '''<remarks/>
        Guide
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub TransactionLookupCompletedEventHandler(ByVal sender As Object, ByVal e As TransactionLookupCompletedEventArgs)
    
End Namespace
