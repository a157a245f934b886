' Defines the data classes and message wrappers for calling a remote XML web service through WCF
' with XmlSerializer, covering four operations: balanceService, obtainCatalogProducts, sellService
' and checkStatusService. Each request class carries that operation's parameters inside a wrapper
' element named after the operation. Each response class holds one [return] member whose type is
' one of the data classes, so a caller walks from [return] into nested objects such as
' responseCatalogProductTO.products and each product's referencesProductsList. Every data class
' raises PropertyChanged from each setter through a RaisePropertyChanged helper, either its own or
' the one inherited from dto. Value-type elements are paired with XmlIgnore'd Specified flags that
' decide whether the element is written and record whether it was read.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Xml.Serialization


Namespace PPagosWS
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://prontipagos.ws.com")>  _
    Public Class balanceTO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for accountId. A Long defaults to 0, so without accountIdFieldSpecified a
        ''' missing element and a real 0 would look the same after reading.
        ''' </summary>
        Private accountIdField As Long
        
        ''' <summary>
        ''' Records whether accountId takes part in the XML. XmlSerializer writes the accountId
        ''' element only while this is True and sets it to True when it reads the element, so a
        ''' caller sending a value must set the flag by hand.
        ''' </summary>
        Private accountIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing store for balance; stays 0 when the reply has no balance element.
        ''' </summary>
        Private balanceField As Decimal
        
        ''' <summary>
        ''' Example: assigning balance = 125.50 but leaving this False sends no balance element at
        ''' all. A reply with no balance element leaves balance at 0 and this flag False, which is
        ''' how an absent balance is told apart from a zero one.
        ''' </summary>
        Private balanceFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property accountId() As Long
            Get
                Return Me.accountIdField
            End Get
            Set
                ' The value is stored before notifying, so a PropertyChanged handler that reads
                ' accountId back already sees the new value.
                Me.accountIdField = value
                ' No comparison with the old value is made, so the event fires on every
                ' assignment, including one that repeats the current value and the assignments
                ' XmlSerializer makes while reading.
                Me.RaisePropertyChanged("accountId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property accountIdSpecified() As Boolean
            Get
                Return Me.accountIdFieldSpecified
            End Get
            Set
                ' Changing the flag alone leaves accountId untouched; it only switches whether the
                ' value already held is serialized.
                Me.accountIdFieldSpecified = value
                ' The flag notifies under its own name, accountIdSpecified, so listeners see it as
                ' a property separate from accountId.
                Me.RaisePropertyChanged("accountIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property balance() As Decimal
            Get
                Return Me.balanceField
            End Get
            Set
                ' Any Decimal is accepted as is; no range or scale check happens before it is
                ' stored and announced.
                Me.balanceField = value
                Me.RaisePropertyChanged("balance")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property balanceSpecified() As Boolean
            Get
                Return Me.balanceFieldSpecified
            End Get
            Set
                ' Setting this True while balance is still 0 sends an explicit 0 element, which
                ' differs on the wire from leaving the element out.
                Me.balanceFieldSpecified = value
                Me.RaisePropertyChanged("balanceSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden backing field named PropertyChangedEvent for this declaration.
        ''' RaisePropertyChanged reads that field directly, because a VB event can't be tested for
        ''' Nothing by its own name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in the class. The propertyName string must match the property
        ''' name exactly, since listeners such as data bindings match on that text and a typo raises
        ''' an event nobody recognises.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first, so a handler removed on another thread
            ' between the test and the call can't leave a Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the setter finishes without raising
            ' anything.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes Me as sender. Every handler in the multicast list runs synchronously on
                ' the setter's thread before the setter returns, and an exception thrown by one
                ' skips the rest and surfaces from the setter.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://prontipagos.ws.com")>  _
    Public Class transactionResponseDto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All six members of this class are Strings with no Specified flags. A Nothing value is
        ''' left out when writing, and a missing element reads back as Nothing, so callers test for
        ''' Nothing or empty rather than a flag.
        ''' </summary>
        Private codeDescriptionField As String
        
        Private codeTransactionField As String
        
        ''' <summary>
        ''' The date travels as plain text, not xs:dateTime, so no parsing or time-zone conversion
        ''' happens here; a caller that needs a Date must parse the string itself.
        ''' </summary>
        Private dateTransactionField As String
        
        Private folioTransactionField As String
        
        Private statusTransactionField As String
        
        Private transactionIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codeDescription() As String
            Get
                Return Me.codeDescriptionField
            End Get
            Set
                Me.codeDescriptionField = value
                ' Elements are read and written in Order 0 to 5 (codeDescription, codeTransaction,
                ' dateTransaction, folioTransaction, statusTransaction, transactionId). This
                ' sequence differs from transactionResponseTO, and changing an Order value changes
                ' the element sequence XmlSerializer writes and expects when reading.
                Me.RaisePropertyChanged("codeDescription")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codeTransaction() As String
            Get
                Return Me.codeTransactionField
            End Get
            Set
                Me.codeTransactionField = value
                ' Notifies under the name codeTransaction; the same name string exists in
                ' transactionResponseTO, but the two classes raise it independently.
                Me.RaisePropertyChanged("codeTransaction")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dateTransaction() As String
            Get
                Return Me.dateTransactionField
            End Get
            Set
                Me.dateTransactionField = value
                ' dateTransaction is announced as a string change only; nothing checks that the
                ' text is a valid date.
                Me.RaisePropertyChanged("dateTransaction")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property folioTransaction() As String
            Get
                Return Me.folioTransactionField
            End Get
            Set
                Me.folioTransactionField = value
                ' Stored and announced without trimming or validation, as with every String setter
                ' in this class.
                Me.RaisePropertyChanged("folioTransaction")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property statusTransaction() As String
            Get
                Return Me.statusTransactionField
            End Get
            Set
                Me.statusTransactionField = value
                ' statusTransaction is free text here; no set of allowed values is enforced by
                ' this class.
                Me.RaisePropertyChanged("statusTransaction")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property transactionId() As String
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
                ' Last element in this class's Order, so in the XML it follows every other field
                ' of the sale reply.
                Me.RaisePropertyChanged("transactionId")
            End Set
        End Property
        
        ''' <summary>
        ''' Hidden field PropertyChangedEvent backs this event for this class alone; subscribers to
        ''' one transactionResponseDto hear nothing from other instances.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same snapshot-then-invoke helper as in balanceTO, repeated because this class inherits
        ''' from Object and not from dto.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy keeps the Nothing test and the call working on the same delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run inline, so a slow handler slows every property assignment,
                ' including those made during deserialization.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://prontipagos.ws.com")>  _
    Public Class productWsTO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Free text for the product. Like the other String members it has no Specified flag, so
        ''' Nothing means the element is left out.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' fixedFee has no Specified flag, so it is always serialized, and a reply lacking the
        ''' element leaves it False.
        ''' </summary>
        Private fixedFeeField As Boolean
        
        ''' <summary>
        ''' Backing store for price, written only while priceFieldSpecified is True.
        ''' </summary>
        Private priceField As Decimal
        
        ''' <summary>
        ''' Example: a product read with no price element keeps price = 0 and priceSpecified =
        ''' False; one read with an explicit 0 keeps price = 0 and priceSpecified = True.
        ''' </summary>
        Private priceFieldSpecified As Boolean
        
        Private productNameField As String
        
        ''' <summary>
        ''' One array holds all of this product's referencesProductsTO items. Because the property
        ''' uses XmlElementAttribute rather than XmlArray, each item is its own repeated
        ''' referencesProductsList element with no wrapping list element.
        ''' </summary>
        Private referencesProductsListField() As referencesProductsTO
        
        Private skuField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property fixedFee() As Boolean
            Get
                Return Me.fixedFeeField
            End Get
            Set
                Me.fixedFeeField = value
                Me.RaisePropertyChanged("fixedFee")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property price() As Decimal
            Get
                ' Callers should check priceSpecified before trusting a 0 returned here.
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
                Me.RaisePropertyChanged("price")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property priceSpecified() As Boolean
            Get
                Return Me.priceFieldSpecified
            End Get
            Set
                Me.priceFieldSpecified = value
                ' Flipping this flag notifies listeners under priceSpecified, separately from the
                ' price notification.
                Me.RaisePropertyChanged("priceSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property productName() As String
            Get
                Return Me.productNameField
            End Get
            Set
                Me.productNameField = value
                Me.RaisePropertyChanged("productName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("referencesProductsList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property referencesProductsList() As referencesProductsTO()
            Get
                ' IsNullable:=True makes a Nothing entry inside the array be written as an element
                ' marked xsi:nil instead of being skipped, and such an element reads back as a
                ' Nothing item, so loops over the array should expect Nothing entries.
                Return Me.referencesProductsListField
            End Get
            Set
                ' Stores the array reference as given, so the caller and this object share the
                ' same array.
                Me.referencesProductsListField = value
                ' Only assigning a whole new array raises the notification; changing an item
                ' inside the existing array does not, because only this setter calls
                ' RaisePropertyChanged.
                Me.RaisePropertyChanged("referencesProductsList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set
                Me.skuField = value
                ' Placed at Order 5, after referencesProductsList, so the element order is not
                ' alphabetical here; keep the Order value if the member moves.
                Me.RaisePropertyChanged("sku")
            End Set
        End Property
        
        ''' <summary>
        ''' Backing field PropertyChangedEvent for this class; productWsTO keeps its own event
        ''' because it derives from Object rather than dto.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same snapshot-then-invoke pattern as the other Object-based classes in this file.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Raised synchronously for each setter call, including each item's array
                ' assignment during a catalog read.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://prontipagos.ws.com")>  _
    Public Class referencesProductsTO
        Inherits dto
        
        ''' <summary>
        ''' The class inherits from dto instead of declaring its own event, so every setter below
        ''' calls the RaisePropertyChanged defined in dto. This backing Long stays 0 unless
        ''' alterUserFieldSpecified says the element was present.
        ''' </summary>
        Private alterUserField As Long
        
        ''' <summary>
        ''' XmlSerializer sets this True when alterUser was present in the XML and writes alterUser
        ''' only while it is True.
        ''' </summary>
        Private alterUserFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date members are written by XmlSerializer as xs:dateTime text, and only while
        ''' alteredDateFieldSpecified is True.
        ''' </summary>
        Private alteredDateField As Date
        
        Private alteredDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing store for confirmation; like the other Long members it needs its Specified flag
        ''' to be sent.
        ''' </summary>
        Private confirmationField As Long
        
        Private confirmationFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the creation timestamp; Date defaults to its minimum value when the element is
        ''' absent, so read createDateSpecified before using it.
        ''' </summary>
        Private createDateField As Date
        
        Private createDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing store for createUser, with the same Specified rule as alterUser.
        ''' </summary>
        Private createUserField As Long
        
        Private createUserFieldSpecified As Boolean
        
        ''' <summary>
        ''' This Long has its own idFieldSpecified flag, so an id of 0 read from XML can be told
        ''' apart from a missing id.
        ''' </summary>
        Private idField As Long
        
        Private idFieldSpecified As Boolean
        
        ''' <summary>
        ''' productId is a Long with a Specified flag; nothing here ties it to the enclosing
        ''' productWsTO.
        ''' </summary>
        Private productIdField As Long
        
        Private productIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' The String members reference, regex and type have no Specified flags; Nothing means the
        ''' element is left out.
        ''' </summary>
        Private referenceField As String
        
        ''' <summary>
        ''' Held only as a String; nothing in this class compiles or applies it as a regular
        ''' expression.
        ''' </summary>
        Private regexField As String
        
        Private typeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alterUser() As Long
            Get
                Return Me.alterUserField
            End Get
            Set
                Me.alterUserField = value
                ' Raises through the inherited dto helper. The name string is all that identifies
                ' the property to listeners, so a property rename must update this text too.
                Me.RaisePropertyChanged("alterUser")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property alterUserSpecified() As Boolean
            Get
                Return Me.alterUserFieldSpecified
            End Get
            Set
                Me.alterUserFieldSpecified = value
                ' Setting alterUserSpecified is needed before alterUser is written out.
                Me.RaisePropertyChanged("alterUserSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property alteredDate() As Date
            Get
                Return Me.alteredDateField
            End Get
            Set
                Me.alteredDateField = value
                ' Notifies under alteredDate; alteredDateSpecified raises its own separate
                ' notification.
                Me.RaisePropertyChanged("alteredDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property alteredDateSpecified() As Boolean
            Get
                Return Me.alteredDateFieldSpecified
            End Get
            Set
                Me.alteredDateFieldSpecified = value
                Me.RaisePropertyChanged("alteredDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property confirmation() As Long
            Get
                Return Me.confirmationField
            End Get
            Set
                Me.confirmationField = value
                ' confirmation is announced on every set, whether or not confirmationSpecified is
                ' True.
                Me.RaisePropertyChanged("confirmation")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property confirmationSpecified() As Boolean
            Get
                Return Me.confirmationFieldSpecified
            End Get
            Set
                Me.confirmationFieldSpecified = value
                Me.RaisePropertyChanged("confirmationSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property createDate() As Date
            Get
                Return Me.createDateField
            End Get
            Set
                Me.createDateField = value
                ' Example: setting createDate without also setting createDateSpecified = True
                ' leaves the element out of the XML, so the value never reaches the wire.
                Me.RaisePropertyChanged("createDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createDateSpecified() As Boolean
            Get
                Return Me.createDateFieldSpecified
            End Get
            Set
                Me.createDateFieldSpecified = value
                ' Reading a reply that contains createDate sets this flag True through this
                ' setter, which also raises its notification.
                Me.RaisePropertyChanged("createDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property createUser() As Long
            Get
                Return Me.createUserField
            End Get
            Set
                Me.createUserField = value
                Me.RaisePropertyChanged("createUser")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createUserSpecified() As Boolean
            Get
                Return Me.createUserFieldSpecified
            End Get
            Set
                Me.createUserFieldSpecified = value
                Me.RaisePropertyChanged("createUserSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                ' id can be changed freely; no uniqueness or positivity check is made here.
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
                ' idSpecified governs only the id element; the other Long members each have their
                ' own flag.
                Me.RaisePropertyChanged("idSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property productId() As Long
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
                ' productId is written at Order 6, between id and reference.
                Me.RaisePropertyChanged("productId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property productIdSpecified() As Boolean
            Get
                Return Me.productIdFieldSpecified
            End Get
            Set
                Me.productIdFieldSpecified = value
                Me.RaisePropertyChanged("productIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
                ' reference is stored without any check against regex.
                Me.RaisePropertyChanged("reference")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property regex() As String
            Get
                Return Me.regexField
            End Get
            Set
                Me.regexField = value
                ' Order 8 places regex after reference and before type in the XML.
                Me.RaisePropertyChanged("regex")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                ' type is the last element, Order 9, of this class.
                Me.RaisePropertyChanged("type")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(transactionResponseTO)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(referencesProductsTO)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://prontipagos.ws.com")>  _
    Public MustInherit Class dto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The one event declaration that referencesProductsTO and transactionResponseTO share. The
        ''' XmlInclude attributes on this class tell XmlSerializer about both subclasses, so it can
        ''' read and write either one where a dto is expected, marking the subclass with xsi:type.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise the event; they can't touch the hidden
        ''' PropertyChangedEvent field themselves, because it is private to dto.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Takes a local copy so a handler removed between the test and the call can't cause a
            ' call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Me here is the derived instance, so handlers receive the concrete
                ' referencesProductsTO or transactionResponseTO as sender.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://prontipagos.ws.com")>  _
    Public Class transactionResponseTO
        Inherits dto
        
        ''' <summary>
        ''' Members use Order 0 to 7 in a different sequence from transactionResponseDto and add
        ''' transactionStatusDescription and additionalInfo, so the two classes are not
        ''' interchangeable even where names match.
        ''' </summary>
        Private codeTransactionField As String
        
        Private statusTransactionField As String
        
        Private codeDescriptionField As String
        
        Private dateTransactionField As String
        
        Private transactionIdField As String
        
        Private folioTransactionField As String
        
        ''' <summary>
        ''' Extra text field not present in transactionResponseDto; it stays Nothing when the reply
        ''' omits it.
        ''' </summary>
        Private transactionStatusDescriptionField As String
        
        ''' <summary>
        ''' Last element, Order 7; Nothing when absent, like every String member here.
        ''' </summary>
        Private additionalInfoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codeTransaction() As String
            Get
                Return Me.codeTransactionField
            End Get
            Set
                Me.codeTransactionField = value
                ' Uses the inherited dto helper, so subscribers attach to the single event
                ' declared in dto.
                Me.RaisePropertyChanged("codeTransaction")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property statusTransaction() As String
            Get
                Return Me.statusTransactionField
            End Get
            Set
                Me.statusTransactionField = value
                ' statusTransaction comes second here (Order 1) but fifth in
                ' transactionResponseDto, which matters when matching element order in the XML.
                Me.RaisePropertyChanged("statusTransaction")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codeDescription() As String
            Get
                Return Me.codeDescriptionField
            End Get
            Set
                Me.codeDescriptionField = value
                Me.RaisePropertyChanged("codeDescription")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dateTransaction() As String
            Get
                Return Me.dateTransactionField
            End Get
            Set
                Me.dateTransactionField = value
                ' The date is kept as text, as in transactionResponseDto; no conversion happens.
                Me.RaisePropertyChanged("dateTransaction")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property transactionId() As String
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
                ' transactionId is a String here, matching checkStatusServiceRequest.transactionId
                ' in type.
                Me.RaisePropertyChanged("transactionId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property folioTransaction() As String
            Get
                Return Me.folioTransactionField
            End Get
            Set
                Me.folioTransactionField = value
                Me.RaisePropertyChanged("folioTransaction")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property transactionStatusDescription() As String
            Get
                Return Me.transactionStatusDescriptionField
            End Get
            Set
                Me.transactionStatusDescriptionField = value
                ' Announced like any other member; the description is not derived from
                ' statusTransaction.
                Me.RaisePropertyChanged("transactionStatusDescription")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property additionalInfo() As String
            Get
                Return Me.additionalInfoField
            End Get
            Set
                Me.additionalInfoField = value
                ' No length limit or format is applied to additionalInfo before storing it.
                Me.RaisePropertyChanged("additionalInfo")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://prontipagos.ws.com")>  _
    Public Class responseCatalogProductTO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing when the reply has no errorResponseTO element, so a non-Nothing value
        ''' means the reply included one.
        ''' </summary>
        Private errorResponseTOField As errorResponseTO
        
        ''' <summary>
        ''' The product array, written as repeated products elements with no wrapper element.
        ''' Nothing entries are possible because of IsNullable.
        ''' </summary>
        Private productsField() As productWsTO
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property errorResponseTO() As errorResponseTO
            Get
                ' The property and its type share the name errorResponseTO; inside this class, As
                ' errorResponseTO names the type, while Me.errorResponseTO names the property.
                Return Me.errorResponseTOField
            End Get
            Set
                Me.errorResponseTOField = value
                Me.RaisePropertyChanged("errorResponseTO")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("products", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property products() As productWsTO()
            Get
                ' Returns the stored array itself, so changes a caller makes to its items are seen
                ' through this object and raise no notification.
                Return Me.productsField
            End Get
            Set
                Me.productsField = value
                ' Replacing the whole product array raises products once; this class does not
                ' watch the items inside.
                Me.RaisePropertyChanged("products")
            End Set
        End Property
        
        ''' <summary>
        ''' Own event field, because this class derives from Object and not dto.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same snapshot-then-invoke helper as the other Object-based classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://prontipagos.ws.com")>  _
    Public Class errorResponseTO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both error members are Strings with no Specified flags; a reply without them leaves them
        ''' Nothing.
        ''' </summary>
        Private errorCodeField As String
        
        Private errorDescField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property errorCode() As String
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
                ' Notifies under errorCode whenever it is set, including during deserialization.
                Me.RaisePropertyChanged("errorCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property errorDesc() As String
            Get
                Return Me.errorDescField
            End Get
            Set
                Me.errorDescField = value
                ' errorDesc is stored verbatim; nothing here looks it up from errorCode.
                Me.RaisePropertyChanged("errorDesc")
            End Set
        End Property
        
        ''' <summary>
        ''' Backing field PropertyChangedEvent for this class's own event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises synchronously for the two setters above; no notification is raised when the error
        ''' object is swapped inside a parent, since that happens in the parent's setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="balanceService", WrapperNamespace:="http://prontipagos.ws.com", IsWrapped:=true)>  _
    Public Class balanceServiceRequest

        ''' <summary>
        ''' The request has no body members, so the balanceService wrapper element is sent empty;
        ''' this constructor only calls Object's.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="balanceServiceResponse", WrapperNamespace:="http://prontipagos.ws.com", IsWrapped:=true)>  _
    Public Class balanceServiceResponse
        
        ''' <summary>
        ''' [return] is bracketed because Return is a VB keyword; the element is still named return
        ''' inside the balanceServiceResponse wrapper and is read as a balanceTO.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://prontipagos.ws.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As balanceTO
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtainCatalogProducts", WrapperNamespace:="http://prontipagos.ws.com", IsWrapped:=true)>  _
    Public Class obtainCatalogProductsRequest
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtainCatalogProductsResponse", WrapperNamespace:="http://prontipagos.ws.com", IsWrapped:=true)>  _
    Public Class obtainCatalogProductsResponse
        
        ''' <summary>
        ''' obtainCatalogProductsRequest has no members, so the catalog is fetched with an empty
        ''' wrapper, and this single field carries the whole reply, including any errorResponseTO.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://prontipagos.ws.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As responseCatalogProductTO
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sellService", WrapperNamespace:="http://prontipagos.ws.com", IsWrapped:=true)>  _
    Public Class sellServiceRequest
        
        ''' <summary>
        ''' sku, reference and amount are written in Order 0, 1, 2 inside the sellService wrapper
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://prontipagos.ws.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public sku As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://prontipagos.ws.com", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public reference As String
        
        ''' <summary>
        ''' amount has no Specified flag, so it is always sent; a request built without setting it
        ''' sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://prontipagos.ws.com", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public amount As Decimal
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sellServiceResponse", WrapperNamespace:="http://prontipagos.ws.com", IsWrapped:=true)>  _
    Public Class sellServiceResponse
        
        ''' <summary>
        ''' The sale reply is read as transactionResponseDto, not transactionResponseTO, so its six
        ''' elements must arrive in that class's Order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://prontipagos.ws.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As transactionResponseDto
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="checkStatusService", WrapperNamespace:="http://prontipagos.ws.com", IsWrapped:=true)>  _
    Public Class checkStatusServiceRequest
        
        ''' <summary>
        ''' A String, unlike the Long id members of referencesProductsTO; it is the only body member
        ''' of the checkStatusService wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://prontipagos.ws.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public transactionId As String
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="checkStatusServiceResponse", WrapperNamespace:="http://prontipagos.ws.com", IsWrapped:=true)>  _
    Public Class checkStatusServiceResponse
        
        ''' <summary>
        ''' Declared as transactionResponseTO itself, so the reply is read into that dto subtype
        ''' directly, with its eight members in that class's Order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://prontipagos.ws.com", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As transactionResponseTO
    End Class
End Namespace
