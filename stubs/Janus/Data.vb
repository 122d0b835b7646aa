' Stand-in for the Janus data namespace (Janus.Data), which the code imports without using
' anything from it; this type only makes the namespace exist.
Namespace Janus.Data

    Friend NotInheritable Class Segnaposto
    End Class

End Namespace
