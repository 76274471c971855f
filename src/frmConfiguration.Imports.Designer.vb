Imports System
Imports System.CodeDom.Compiler
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms

Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

End Class
