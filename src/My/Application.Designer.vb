Option Strict On
Option Explicit On


Namespace My

    Friend Class Application

        Friend Shared ReadOnly OpenForms As IEnumerable(Of Object)

    End Class
End Namespace
