' Stand-in for DevExpress: the spell checker (DevExpress.XtraSpellChecker). DevExpress is not served anywhere
' reachable; this plain stand-in keeps the container it is set to check and checks nothing.
Namespace DevExpress.XtraSpellChecker

    Public Class SpellChecker
        Inherits Component
        Public Property ParentContainer As Control
    End Class

End Namespace
