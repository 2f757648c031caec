Partial Public Class KBase
    Partial Public Class KbaseDataTable
    End Class

    Partial Public Class LinksDataTable
    End Class

    Partial Public Class AttachmentsDataTable
    End Class
End Class
