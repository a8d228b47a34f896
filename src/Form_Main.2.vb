Option Explicit On
Option Strict On

Imports System
Imports System.IO.Ports
Imports System.String

Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

End Class
