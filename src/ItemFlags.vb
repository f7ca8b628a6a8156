''' <summary>
''' Flag set where each named member is one bit, so values combine with Or. BodyAndTags is Body Or
''' Tags, and Preset is Starred, Shared, Locked and Draft together.
''' </summary>
<Flags()> _
Friend Enum ItemFlags
    None = 0
    Title = 1
    Body = 2
    Tags = 4
    BodyAndTags = 6
    Author = 8
    Created = 16
    Modified = 32
    [Private] = 64
    [Public] = 128
    Archived = 256
    Starred = 512
    [Shared] = 1024
    Locked = 2048
    Hidden = 4096
    Pinned = 8192
    Deleted = 16384
    Draft = 32768
    Exported = 65536
    Imported = 131072
    Synced = 262144
    Conflicted = 524288
    Queued = 1048576
    Pending = 2097152
    Failed = 4194304
    Cancelled = 8388608
    Expired = 16777216
    Reserved = 33554432
    Preset = 36352
    Composite = 33747264
End Enum
