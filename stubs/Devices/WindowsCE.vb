' Stands in for Microsoft.WindowsCE.Forms, the Windows CE additions to Windows Forms. clsScanner
' imports the namespace and uses none of its types; this keeps the namespace present.

Namespace Microsoft.WindowsCE.Forms

    Friend NotInheritable Class NamespacePresent
    End Class

End Namespace
