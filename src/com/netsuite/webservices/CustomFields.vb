' Represents single search results as XML-serializable objects derived from SearchRow, one class
' per record kind, each holding a basic property for the record's own columns and join properties
' for columns of related records. Every property is a plain pass-through: the getter returns its
' backing field and the setter stores the given reference unchanged, with no validation, copying
' or computation. The XmlSerializer builds and reads these objects by reflection, binding each
' public property to a child element of the same name and leaving the property Nothing when that
' element is absent. Ten classes also expose a customSearchJoin array written as repeated flat
' elements. No instance shares state with another, so properties may be set in any order.
Imports Valtatia.Torbeno.com.netsuite.webservices
Namespace com.netsuite.webservices

''' <summary>
''' DesignerCategory("code") keeps design tools from opening this class in a visual designer,
''' DebuggerStepThrough makes the debugger pass over its one-line accessors, and XmlType puts the
''' serialized type in the accounting lists namespace. The serializer matches XML by that qualified
''' name, so editing the namespace string would stop documents that use the old name from binding to
''' this class. The same three attributes recur on each class below, and only ChargeSearchRow uses a
''' different namespace.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class InventoryNumberSearchRow
    Inherits com.netsuite.webservices.SearchRow

    ''' <summary>
    ''' Starts as Nothing and stays so until the setter runs or the serializer reads a basic
    ''' element, so callers must test for Nothing before reading the record's own columns.
    ''' </summary>
    Private basicField As InventoryNumberSearchRowBasic

    ''' <summary>
    ''' Typed as the same ItemSearchRowBasic that ItemSearchRow uses for its own basic columns, so
    ''' one routine can read item columns whichever of the two rows they arrive on.
    ''' </summary>
    Private itemJoinField As ItemSearchRowBasic

    ''' <summary>
    ''' Each of the twenty-four row classes in this file declares a userJoinField of this same
    ''' EmployeeSearchRowBasic type, so code that reads employee columns can be shared across all of
    ''' them.
    ''' </summary>
    Private userJoinField As EmployeeSearchRowBasic

    ''' <summary>
    ''' An array because several custom joins can accompany one row; it holds whatever length the
    ''' setter or serializer supplies, and it is Nothing until one of them assigns it.
    ''' </summary>
    Private customSearchJoinField() As CustomSearchRowBasic


    ''' <summary>
    ''' Carries no XmlElement attribute, so the serializer names the element after the property
    ''' itself; renaming basic would change the element name it reads and writes.
    ''' </summary>
    Public Property basic As InventoryNumberSearchRowBasic
        Get
            ' Returns the live object rather than a copy, so changes a caller makes to its members
            ' are visible through this row.
            Return Me.basicField
        End Get
        Set(value As InventoryNumberSearchRowBasic)
            ' Value and value are one identifier because Visual Basic ignores case; the setter
            ' keeps the caller's reference, so the caller and this row share the object
            ' afterwards.
            Me.basicField = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this to Nothing drops the item columns; the serializer then writes no itemJoin
    ''' element at all rather than an empty one.
    ''' </summary>
    Public Property itemJoin As ItemSearchRowBasic
        Get
            Return Me.itemJoinField
        End Get
        Set(value As ItemSearchRowBasic)
            ' Accepts an object already assigned elsewhere; the serializer writes a shared object
            ' once under each property that holds it, so after a round trip the two properties
            ' hold separate objects.
            Me.itemJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here checks that userJoin and basic describe the same result; keeping them
    ''' consistent is left to whoever fills the row.
    ''' </summary>
    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlElement makes the array flat: a row holding two entries serializes as two sibling
    ''' customSearchJoin elements directly under the row, whereas without the attribute the
    ''' serializer would wrap them in one customSearchJoin container with a child element per item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")> _
    Public Property customSearchJoin As CustomSearchRowBasic()
        Get
            ' Returns the same array the field holds, so replacing an entry through the returned
            ' array changes this row without going through the setter.
            Return Me.customSearchJoinField
        End Get
        Set(value As CustomSearchRowBasic())
            ' Nothing and a zero-length array both serialize to no customSearchJoin elements, so
            ' the two states cannot be told apart once written.
            Me.customSearchJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Has only basic and userJoin and no custom join array, so a customSearchJoin element arriving for
''' this type has no property to bind to and the serializer by default skips it as unknown.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class PricingGroupSearchRow
    Inherits SearchRow

    ''' <summary>
    ''' Typed as PricingGroupSearchRowBasic, so assigning another record's basic type is rejected at
    ''' compile time rather than at serialization.
    ''' </summary>
    Private basicField As PricingGroupSearchRowBasic

    ''' <summary>
    ''' Nothing until set, and omitted from serialized output for as long as it stays Nothing.
    ''' </summary>
    Private userJoinField As EmployeeSearchRowBasic

    Public Property basic As PricingGroupSearchRowBasic
        Get
            ' No lazy creation: reading basic never allocates, so a Nothing result means no
            ' columns were supplied.
            Return Me.basicField
        End Get
        Set(value As PricingGroupSearchRowBasic)
            ' Overwrites any earlier value without merging; columns held by the previous object
            ' are no longer reachable through this row.
            Me.basicField = Value
        End Set
    End Property

    ''' <summary>
    ''' The employee join is independent of basic; either may be filled while the other stays
    ''' Nothing.
    ''' </summary>
    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Same two-property shape as PricingGroupSearchRow, but each class inherits SearchRow directly, so
''' a member added to one is not inherited by the others.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class SalesRoleSearchRow
    Inherits SearchRow

    ''' <summary>
    ''' Only SalesRoleSearchRowBasic fits here; the element name basic is shared by every class, and
    ''' the enclosing row type decides which basic type is read.
    ''' </summary>
    Private basicField As SalesRoleSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    ''' <summary>
    ''' The XML element name comes from this property name, identical across all row classes, so
    ''' only the containing type tells the serializer which basic class to build.
    ''' </summary>
    Public Property basic As SalesRoleSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As SalesRoleSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the same EmployeeSearchRowBasic shape as every other userJoin in this file.
    ''' </summary>
    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Because basic has a different type in each class, code handling several row kinds must branch on
''' the concrete class to reach these columns.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class PaymentMethodSearchRow
    Inherits SearchRow

    ''' <summary>
    ''' Holds the payment method's own columns; the serializer fills it only when a basic element
    ''' appears in the row.
    ''' </summary>
    Private basicField As PaymentMethodSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Public Property basic As PaymentMethodSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As PaymentMethodSearchRowBasic)
            ' Stores the reference as given; passing Nothing clears the columns and removes the
            ' basic element from later output.
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Another basic-plus-userJoin row; adding a property here means the serializer will look for a
''' child element of that exact property name.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class VendorCategorySearchRow
    Inherits com.netsuite.webservices.SearchRow

    ''' <summary>
    ''' Typed as VendorCategorySearchRowBasic; the serializer constructs it through its public
    ''' parameterless constructor when a basic element is present.
    ''' </summary>
    Private basicField As VendorCategorySearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Public Property basic As VendorCategorySearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As VendorCategorySearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Mirrors VendorCategorySearchRow member for member, differing only in the basic type and the
''' class name.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class PartnerCategorySearchRow
    Inherits com.netsuite.webservices.SearchRow

    ''' <summary>
    ''' Nothing until assigned, as with every field in this file.
    ''' </summary>
    Private basicField As PartnerCategorySearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Public Property basic As PartnerCategorySearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As PartnerCategorySearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Unlike most small row classes here, this one also carries a custom join array.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class ExpenseCategorySearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As ExpenseCategorySearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    ''' <summary>
    ''' Behaves like the other customSearchJoinField arrays: Nothing by default, with no length
    ''' limit imposed by this class.
    ''' </summary>
    Private customSearchJoinField() As CustomSearchRowBasic


    Public Property basic As ExpenseCategorySearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As ExpenseCategorySearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Flat serialization again: three entries become three consecutive customSearchJoin elements
    ''' under this row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")> _
    Public Property customSearchJoin As CustomSearchRowBasic()
        Get
            Return Me.customSearchJoinField
        End Get
        Set(value As CustomSearchRowBasic())
            Me.customSearchJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Plain two-property row with no custom join array.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class CustomerCategorySearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As CustomerCategorySearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Public Property basic As CustomerCategorySearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As CustomerCategorySearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Adds the customSearchJoin array to the usual basic and userJoin pair.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class BinSearchRow
    Inherits com.netsuite.webservices.SearchRow

    ''' <summary>
    ''' BinSearchRowBasic also types ItemSearchRow.binNumberJoin, so bin columns have the same shape
    ''' whether read here or through an item row.
    ''' </summary>
    Private basicField As BinSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Private customSearchJoinField() As CustomSearchRowBasic


    Public Property basic As BinSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As BinSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' A Nothing array and an empty array both leave the serialized row with no customSearchJoin
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")> _
    Public Property customSearchJoin As CustomSearchRowBasic()
        Get
            Return Me.customSearchJoinField
        End Get
        Set(value As CustomSearchRowBasic())
            Me.customSearchJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' The largest row class here: besides basic it carries twenty join properties and the
''' customSearchJoin array. Several joins share one type, so the serializer tells them apart only by
''' element name, and a renamed property silently stops receiving its element.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class ItemSearchRow
    Inherits com.netsuite.webservices.SearchRow

    ''' <summary>
    ''' Same type as three of the join fields below; which element fills it depends on the property
    ''' name basic, not on the type.
    ''' </summary>
    Private basicField As ItemSearchRowBasic

    ''' <summary>
    ''' Typed as the BinSearchRowBasic that BinSearchRow uses for its own columns.
    ''' </summary>
    Private binNumberJoinField As BinSearchRowBasic

    ''' <summary>
    ''' A separate row type from binNumberJoinField's, so the two bin-related joins carry different
    ''' column sets.
    ''' </summary>
    Private binOnHandJoinField As ItemBinNumberSearchRowBasic

    ''' <summary>
    ''' correlatedItemJoinField, memberItemJoinField and parentJoinField all share
    ''' ItemSearchRowBasic with basicField, giving four slots of one type on this row.
    ''' </summary>
    Private correlatedItemJoinField As ItemSearchRowBasic

    ''' <summary>
    ''' effectiveRevisionJoinField and obsoleteRevisionJoinField share ItemRevisionSearchRowBasic
    ''' and differ only by element name.
    ''' </summary>
    Private effectiveRevisionJoinField As ItemRevisionSearchRowBasic

    Private fileJoinField As FileSearchRowBasic

    Private inventoryDetailJoinField As InventoryDetailSearchRowBasic

    ''' <summary>
    ''' inventoryLocationJoinField and preferredLocationJoinField share LocationSearchRowBasic, the
    ''' type LocationSearchRow uses for its basic columns.
    ''' </summary>
    Private inventoryLocationJoinField As LocationSearchRowBasic

    ''' <summary>
    ''' Same type as InventoryNumberSearchRow.basic, so inventory number columns read alike from
    ''' either row.
    ''' </summary>
    Private inventoryNumberJoinField As InventoryNumberSearchRowBasic

    Private inventoryNumberBinOnHandJoinField As InventoryNumberBinSearchRowBasic

    Private memberItemJoinField As ItemSearchRowBasic

    Private obsoleteRevisionJoinField As ItemRevisionSearchRowBasic

    Private parentJoinField As ItemSearchRowBasic

    Private preferredLocationJoinField As LocationSearchRowBasic

    ''' <summary>
    ''' preferredVendorJoinField and vendorJoinField share VendorSearchRowBasic and are kept apart
    ''' only by their property names.
    ''' </summary>
    Private preferredVendorJoinField As VendorSearchRowBasic

    Private pricingJoinField As PricingSearchRowBasic

    Private shopperJoinField As CustomerSearchRowBasic

    Private transactionJoinField As TransactionSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Private userNotesJoinField As NoteSearchRowBasic

    Private vendorJoinField As VendorSearchRowBasic

    ''' <summary>
    ''' Custom joins here follow the same flat-array rule as on the other classes.
    ''' </summary>
    Private customSearchJoinField() As CustomSearchRowBasic


    Public Property basic As ItemSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As ItemSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property binNumberJoin As BinSearchRowBasic
        Get
            Return Me.binNumberJoinField
        End Get
        Set(value As BinSearchRowBasic)
            Me.binNumberJoinField = Value
        End Set
    End Property

    Public Property binOnHandJoin As ItemBinNumberSearchRowBasic
        Get
            Return Me.binOnHandJoinField
        End Get
        Set(value As ItemBinNumberSearchRowBasic)
            Me.binOnHandJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Assigning one ItemSearchRowBasic to several of these properties shares the object in memory,
    ''' but serialization writes it out once per property.
    ''' </summary>
    Public Property correlatedItemJoin As ItemSearchRowBasic
        Get
            Return Me.correlatedItemJoinField
        End Get
        Set(value As ItemSearchRowBasic)
            Me.correlatedItemJoinField = Value
        End Set
    End Property

    Public Property effectiveRevisionJoin As ItemRevisionSearchRowBasic
        Get
            Return Me.effectiveRevisionJoinField
        End Get
        Set(value As ItemRevisionSearchRowBasic)
            Me.effectiveRevisionJoinField = Value
        End Set
    End Property

    Public Property fileJoin As FileSearchRowBasic
        Get
            Return Me.fileJoinField
        End Get
        Set(value As FileSearchRowBasic)
            Me.fileJoinField = Value
        End Set
    End Property

    Public Property inventoryDetailJoin As InventoryDetailSearchRowBasic
        Get
            Return Me.inventoryDetailJoinField
        End Get
        Set(value As InventoryDetailSearchRowBasic)
            Me.inventoryDetailJoinField = Value
        End Set
    End Property

    Public Property inventoryLocationJoin As LocationSearchRowBasic
        Get
            Return Me.inventoryLocationJoinField
        End Get
        Set(value As LocationSearchRowBasic)
            Me.inventoryLocationJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Shares InventoryNumberSearchRowBasic with InventoryNumberSearchRow.basic, so one reader can
    ''' handle either.
    ''' </summary>
    Public Property inventoryNumberJoin As InventoryNumberSearchRowBasic
        Get
            Return Me.inventoryNumberJoinField
        End Get
        Set(value As InventoryNumberSearchRowBasic)
            Me.inventoryNumberJoinField = Value
        End Set
    End Property

    Public Property inventoryNumberBinOnHandJoin As InventoryNumberBinSearchRowBasic
        Get
            Return Me.inventoryNumberBinOnHandJoinField
        End Get
        Set(value As InventoryNumberBinSearchRowBasic)
            Me.inventoryNumberBinOnHandJoinField = Value
        End Set
    End Property

    Public Property memberItemJoin As ItemSearchRowBasic
        Get
            Return Me.memberItemJoinField
        End Get
        Set(value As ItemSearchRowBasic)
            Me.memberItemJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds a different revision slot from effectiveRevisionJoin despite the shared type; swapping
    ''' the two properties would swap which element each reads.
    ''' </summary>
    Public Property obsoleteRevisionJoin As ItemRevisionSearchRowBasic
        Get
            Return Me.obsoleteRevisionJoinField
        End Get
        Set(value As ItemRevisionSearchRowBasic)
            Me.obsoleteRevisionJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Getter returns whatever was stored, including Nothing, with no fallback to basic or the
    ''' other item joins.
    ''' </summary>
    Public Property parentJoin As ItemSearchRowBasic
        Get
            Return Me.parentJoinField
        End Get
        Set(value As ItemSearchRowBasic)
            Me.parentJoinField = Value
        End Set
    End Property

    Public Property preferredLocationJoin As LocationSearchRowBasic
        Get
            Return Me.preferredLocationJoinField
        End Get
        Set(value As LocationSearchRowBasic)
            Me.preferredLocationJoinField = Value
        End Set
    End Property

    Public Property preferredVendorJoin As VendorSearchRowBasic
        Get
            Return Me.preferredVendorJoinField
        End Get
        Set(value As VendorSearchRowBasic)
            Me.preferredVendorJoinField = Value
        End Set
    End Property

    Public Property pricingJoin As PricingSearchRowBasic
        Get
            Return Me.pricingJoinField
        End Get
        Set(value As PricingSearchRowBasic)
            Me.pricingJoinField = Value
        End Set
    End Property

    Public Property shopperJoin As CustomerSearchRowBasic
        Get
            Return Me.shopperJoinField
        End Get
        Set(value As CustomerSearchRowBasic)
            Me.shopperJoinField = Value
        End Set
    End Property

    Public Property transactionJoin As TransactionSearchRowBasic
        Get
            Return Me.transactionJoinField
        End Get
        Set(value As TransactionSearchRowBasic)
            Me.transactionJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' The same userJoin found on every row class, independent of the item-specific joins above.
    ''' </summary>
    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' NoteSearchRowBasic also types AccountingPeriodSearchRow.userNotesJoin.
    ''' </summary>
    Public Property userNotesJoin As NoteSearchRowBasic
        Get
            Return Me.userNotesJoinField
        End Get
        Set(value As NoteSearchRowBasic)
            Me.userNotesJoinField = Value
        End Set
    End Property

    Public Property vendorJoin As VendorSearchRowBasic
        Get
            Return Me.vendorJoinField
        End Get
        Set(value As VendorSearchRowBasic)
            Me.vendorJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Flat repeated elements as on the other rows; order in the array is the order written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")> _
    Public Property customSearchJoin As CustomSearchRowBasic()
        Get
            Return Me.customSearchJoinField
        End Get
        Set(value As CustomSearchRowBasic())
            Me.customSearchJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Two-property row; the blank line before basic does not affect serialization.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class WinLossReasonSearchRow
    Inherits com.netsuite.webservices.SearchRow

    ''' <summary>
    ''' Holds this record's own columns; Nothing means none were supplied.
    ''' </summary>
    Private basicField As WinLossReasonSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic


    Public Property basic As WinLossReasonSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As WinLossReasonSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Plain basic-plus-userJoin row with no custom join array.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class UnitsTypeSearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As UnitsTypeSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Public Property basic As UnitsTypeSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As UnitsTypeSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as UnitsTypeSearchRow; only the basic type differs.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class NoteTypeSearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As NoteTypeSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Public Property basic As NoteTypeSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As NoteTypeSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Two-property row; the serializer binds basic and userJoin by element name.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class PriceLevelSearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As PriceLevelSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Public Property basic As PriceLevelSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As PriceLevelSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Basic-plus-userJoin row with no extra joins.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class ContactCategorySearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As ContactCategorySearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Public Property basic As ContactCategorySearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As ContactCategorySearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Same shape again; both properties stay Nothing until set.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class TermSearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As TermSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Public Property basic As TermSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As TermSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Two-property row with no custom join array.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class ContactRoleSearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As ContactRoleSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Public Property basic As ContactRoleSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As ContactRoleSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Adds a notes join to the usual pair but has no custom join array.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class AccountingPeriodSearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As AccountingPeriodSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    ''' <summary>
    ''' Shares NoteSearchRowBasic with ItemSearchRow.userNotesJoin, so note columns read the same
    ''' from either row.
    ''' </summary>
    Private userNotesJoinField As NoteSearchRowBasic


    Public Property basic As AccountingPeriodSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As AccountingPeriodSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Independent of userJoin; either, both or neither may be filled.
    ''' </summary>
    Public Property userNotesJoin As NoteSearchRowBasic
        Get
            Return Me.userNotesJoinField
        End Get
        Set(value As NoteSearchRowBasic)
            Me.userNotesJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Carries the customSearchJoin array alongside basic and userJoin.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class GiftCertificateSearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As GiftCertificateSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Private customSearchJoinField() As CustomSearchRowBasic


    Public Property basic As GiftCertificateSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As GiftCertificateSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Two assigned entries serialize as two sibling customSearchJoin elements, with no wrapper
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")> _
    Public Property customSearchJoin As CustomSearchRowBasic()
        Get
            Return Me.customSearchJoinField
        End Get
        Set(value As CustomSearchRowBasic())
            Me.customSearchJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Same three-property shape as GiftCertificateSearchRow.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class AccountSearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As AccountSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Private customSearchJoinField() As CustomSearchRowBasic


    Public Property basic As AccountSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As AccountSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Replacing the array through the setter discards the previous array reference from this row
    ''' without altering that array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")> _
    Public Property customSearchJoin As CustomSearchRowBasic()
        Get
            Return Me.customSearchJoinField
        End Get
        Set(value As CustomSearchRowBasic())
            Me.customSearchJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Same three-property shape as AccountSearchRow.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class ClassificationSearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As ClassificationSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Private customSearchJoinField() As CustomSearchRowBasic


    Public Property basic As ClassificationSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As ClassificationSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Flat array again; a Nothing value writes no customSearchJoin element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")> _
    Public Property customSearchJoin As CustomSearchRowBasic()
        Get
            Return Me.customSearchJoinField
        End Get
        Set(value As CustomSearchRowBasic())
            Me.customSearchJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' The only class here whose XmlType uses the customers transactions namespace instead of the
''' accounting lists one, so its serialized type name is matched in that namespace.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com")> _
Public Class ChargeSearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As ChargeSearchRowBasic

    ''' <summary>
    ''' Holds the billing account columns; Nothing until set.
    ''' </summary>
    Private billingAccountJoinField As BillingAccountSearchRowBasic

    ''' <summary>
    ''' chargeEmployeeJoinField and userJoinField share EmployeeSearchRowBasic and are told apart
    ''' only by element name.
    ''' </summary>
    Private chargeEmployeeJoinField As EmployeeSearchRowBasic

    ''' <summary>
    ''' invoiceJoinField, salesOrderJoinField and transactionJoinField share
    ''' TransactionSearchRowBasic, so each of the three is identified only by its property name.
    ''' </summary>
    Private invoiceJoinField As TransactionSearchRowBasic

    Private jobJoinField As JobSearchRowBasic

    Private salesOrderJoinField As TransactionSearchRowBasic

    ''' <summary>
    ''' TimeBillSearchRowBasic appears nowhere else in this file.
    ''' </summary>
    Private timeJoinField As TimeBillSearchRowBasic

    Private transactionJoinField As TransactionSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Private customSearchJoinField() As CustomSearchRowBasic


    Public Property basic As ChargeSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As ChargeSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property billingAccountJoin As BillingAccountSearchRowBasic
        Get
            Return Me.billingAccountJoinField
        End Get
        Set(value As BillingAccountSearchRowBasic)
            Me.billingAccountJoinField = Value
        End Set
    End Property

    Public Property chargeEmployeeJoin As EmployeeSearchRowBasic
        Get
            Return Me.chargeEmployeeJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.chargeEmployeeJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Swapping the names of invoiceJoin and salesOrderJoin would swap which element each reads,
    ''' with no compile-time error since the types match.
    ''' </summary>
    Public Property invoiceJoin As TransactionSearchRowBasic
        Get
            Return Me.invoiceJoinField
        End Get
        Set(value As TransactionSearchRowBasic)
            Me.invoiceJoinField = Value
        End Set
    End Property

    Public Property jobJoin As JobSearchRowBasic
        Get
            Return Me.jobJoinField
        End Get
        Set(value As JobSearchRowBasic)
            Me.jobJoinField = Value
        End Set
    End Property

    Public Property salesOrderJoin As TransactionSearchRowBasic
        Get
            Return Me.salesOrderJoinField
        End Get
        Set(value As TransactionSearchRowBasic)
            Me.salesOrderJoinField = Value
        End Set
    End Property

    Public Property timeJoin As TimeBillSearchRowBasic
        Get
            Return Me.timeJoinField
        End Get
        Set(value As TimeBillSearchRowBasic)
            Me.timeJoinField = Value
        End Set
    End Property

    Public Property transactionJoin As TransactionSearchRowBasic
        Get
            Return Me.transactionJoinField
        End Get
        Set(value As TransactionSearchRowBasic)
            Me.transactionJoinField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Repeated flat elements, as on the other rows with custom joins.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")> _
    Public Property customSearchJoin As CustomSearchRowBasic()
        Get
            Return Me.customSearchJoinField
        End Get
        Set(value As CustomSearchRowBasic())
            Me.customSearchJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Same three-property shape as ClassificationSearchRow.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class DepartmentSearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As DepartmentSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Private customSearchJoinField() As CustomSearchRowBasic


    Public Property basic As DepartmentSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As DepartmentSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing and an empty array give the same serialized output here too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")> _
    Public Property customSearchJoin As CustomSearchRowBasic()
        Get
            Return Me.customSearchJoinField
        End Get
        Set(value As CustomSearchRowBasic())
            Me.customSearchJoinField = Value
        End Set
    End Property
End Class

''' <summary>
''' Carries two address joins of the same type besides the usual members.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class LocationSearchRow
    Inherits com.netsuite.webservices.SearchRow

    Private basicField As LocationSearchRowBasic

    ''' <summary>
    ''' addressJoinField and returnAddressJoinField share AddressSearchRowBasic and differ only by
    ''' element name.
    ''' </summary>
    Private addressJoinField As AddressSearchRowBasic

    Private returnAddressJoinField As AddressSearchRowBasic

    Private userJoinField As EmployeeSearchRowBasic

    Private customSearchJoinField() As CustomSearchRowBasic


    Public Property basic As LocationSearchRowBasic
        Get
            Return Me.basicField
        End Get
        Set(value As LocationSearchRowBasic)
            Me.basicField = Value
        End Set
    End Property

    Public Property addressJoin As AddressSearchRowBasic
        Get
            Return Me.addressJoinField
        End Get
        Set(value As AddressSearchRowBasic)
            Me.addressJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Independent of addressJoin: the same object may be assigned to both, yet it would be written
    ''' twice and read back as two objects.
    ''' </summary>
    Public Property returnAddressJoin As AddressSearchRowBasic
        Get
            Return Me.returnAddressJoinField
        End Get
        Set(value As AddressSearchRowBasic)
            Me.returnAddressJoinField = Value
        End Set
    End Property

    Public Property userJoin As EmployeeSearchRowBasic
        Get
            Return Me.userJoinField
        End Get
        Set(value As EmployeeSearchRowBasic)
            Me.userJoinField = Value
        End Set
    End Property

    ''' <summary>
    ''' Last custom join array in the file, serialized flat like the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")> _
    Public Property customSearchJoin As CustomSearchRowBasic()
        Get
            Return Me.customSearchJoinField
        End Get
        Set(value As CustomSearchRowBasic())
            Me.customSearchJoinField = Value
        End Set
    End Property
End Class

End Namespace
