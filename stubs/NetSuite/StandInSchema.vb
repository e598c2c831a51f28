' Part of the NetSuite stand-in (it stands in for the NetSuite SOAP web services): members of the
' NetSuite 2016_1 schema that the stand-in's records need and the program's proxy classes leave
' out. Compiled only into the stand-in; the program skips the elements it does not know.
Namespace com.netsuite.webservices

    <XmlInclude(GetType(BooleanCustomFieldRef))>
    Partial Public MustInherit Class CustomFieldRef
    End Class

    ''' <summary>A checkbox custom field, such as an employee's barcode-user flag.</summary>
    <XmlType([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>
    Public Class BooleanCustomFieldRef
        Inherits CustomFieldRef
        Public Property value As Boolean
    End Class

    Partial Public Class Employee
        Public Property isInactive As Boolean
        <XmlIgnore>
        Public Property isInactiveSpecified As Boolean
        <XmlArrayItem("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=False)>
        Public Property customFieldList As CustomFieldRef()
    End Class

    Partial Public Class Customer
        Public Property isInactive As Boolean
        <XmlIgnore>
        Public Property isInactiveSpecified As Boolean
    End Class

    Partial Public Class Job
        Public Property isInactive As Boolean
        <XmlIgnore>
        Public Property isInactiveSpecified As Boolean
    End Class

    Partial Public Class InventoryItem
        Public Property isInactive As Boolean
        <XmlIgnore>
        Public Property isInactiveSpecified As Boolean
    End Class

    Partial Public Class InventoryTransfer
        Public Property tranId As String
    End Class

    Partial Public Class NonInventoryResaleItem
        Public Property isInactive As Boolean
        <XmlIgnore>
        Public Property isInactiveSpecified As Boolean
    End Class

End Namespace
