' TEMPORARY placeholders so that the compiler reaches method bodies: the helper that writes these classes deletes this file.
Namespace PRIVIVEXDataSetTableAdapters
    Partial Public Class J_KAISYATableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class J_STATUS_MSTTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class J_SYOHIN_MSTTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class J_SYOHIN_USETableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class T_TANTOUTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class T_GENBA_SYOHINTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class T_GENBA_YOTEI_STableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class ZALREVAN_SYSTEMTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class DM_TMPTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class J_CARTableAdapter : Inherits System.ComponentModel.Component : End Class
    Partial Public Class J_BIHINTableAdapter : Inherits System.ComponentModel.Component : End Class
End Namespace
Namespace ZALREVAN_MAKEDataSetTableAdapters
    Partial Public Class SYOKUSYUTableAdapter : Inherits System.ComponentModel.Component : End Class
End Namespace
