''' <summary>
''' The kinds of user (Admin, Manager, Operator) and of party (Supplier, Customer). Admin is first,
''' so a PersonType left at Nothing is Admin.
''' </summary>
Public Enum PersonType
    Admin
    Manager
    [Operator]
    Supplier
    Customer
End Enum
