Option Strict Off
Option Explicit On

Namespace AppDeploy

    ' Data sets that only the signatures of AppDeployWS name. The program reads none of them.
    Public Class ApplicationsDS
        Inherits DataSet
    End Class

    ''' <summary>
    ''' Like ApplicationsDS, each class below adds no tables, columns or members of its own, so a
    ''' new instance is an empty DataSet whose content comes only from what is read into it.
    ''' </summary>
    Public Class ApplicationVersionsDS
        Inherits DataSet
    End Class

    Public Class CustomerCurrentVersionsDS
        Inherits DataSet
    End Class

    Public Class AllowedModulesDS
        Inherits DataSet
    End Class

    Public Class ApplicationModulesDS
        Inherits DataSet
    End Class

    Public Class BlockTypeDS
        Inherits DataSet
    End Class

    Public Class CultureDS
        Inherits DataSet
    End Class

    Public Class CustomerApplicationDS
        Inherits DataSet
    End Class

    Public Class CustomerGroupsDS
        Inherits DataSet
    End Class

    Public Class CompaniesDS
        Inherits DataSet
    End Class

    Public Class DocumentSystemPrintDS
        Inherits DataSet
    End Class

    Public Class MobileDeviceAppLogDS
        Inherits DataSet
    End Class

    ''' <summary>
    ''' The Result properties in ReferenceEvents cast results(0) to these classes by name, so the
    ''' object stored there must be of the named class or derive from it.
    ''' </summary>
    Public Class ModuleTypeDS
        Inherits DataSet
    End Class

End Namespace
