Option Strict On
Option Explicit On 

Partial Public Class frmPocketUAELauncher
    Inherits System.Windows.Forms.Form

End Class
