Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Microsoft.ReportingServices
Imports Microsoft.Reporting.WinForms

Partial Public Class frmCuppingProfile

    Inherits System.Windows.Forms.Form


End Class
