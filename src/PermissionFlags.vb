''' <summary>
''' Permission bits that combine with Or; All is every member from Read through Owner.
''' </summary>
<Flags()> _
Friend Enum PermissionFlags
    None = 0
    Read = 1
    Write = 2
    Execute = 4
    Delete = 8
    Share = 16
    Admin = 32
    Owner = 64
    All = 127
End Enum
