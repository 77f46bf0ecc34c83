Option Strict Off
Option Explicit On

Namespace dbRalviNexDataSetTableAdapters

    Friend Class LedgerTableAdapter

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub New()
            MyBase.New()
        End Sub

    End Class

End Namespace
