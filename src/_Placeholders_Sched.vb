' TEMPORARY placeholders so that the compiler reaches method bodies: the helper that writes these classes deletes this file.
Namespace PRIVIVEXDataSetTableAdapters
    Partial Public Class NITEI_MSTTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class N_SYOHINTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class N_SEIKYUTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class N_MEISAITableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class N_BUAITableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class N_OTHERTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class N_SITAUKETableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class J_BIHIN_MOVETableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class VIEW_NITEI_CAR_LISTTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class VIEW_NITEI_SYAIN_LISTTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class VIEW_CAR_GENBA_LISTTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class VIEW_SYAIN_GENBA_LISTTableAdapter : Inherits System.ComponentModel.Component : End Class
End Namespace
