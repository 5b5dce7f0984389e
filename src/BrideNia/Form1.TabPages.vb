Imports System.DirectoryServices 'Do not remove! This is how BrideNia talks to Active Directory!
Imports Microsoft.Win32
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text 'For Hashing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "TabPage Stuff"

#End Region


End Class
