Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports FensaVex.Form1

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

End Class
