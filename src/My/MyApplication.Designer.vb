Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Ajenda__2_.frmPrincipal
        End Sub
    End Class
End Namespace
