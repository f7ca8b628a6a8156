Friend Module ProductKey
    ''' <summary>
    ''' The stored product key, the setting ProductKey.
    ''' </summary>
    Friend ReadOnly Property _prod_key As String
        Get
            Return Settings.ProductKey
        End Get
    End Property
End Module
