' Stand-in for ASP.global_asax, the type ASP.NET compiles from Global.asax at run time. The program names it in its
' ApplicationInstance helpers; this declaration only lets the code-behind compile outside a web-site build.
Namespace Global.ASP
    Public Class global_asax
        Inherits BaseClasses.[Global]
    End Class
End Namespace
