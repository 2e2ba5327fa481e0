Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Math
Imports System.Web.HttpUtility
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

End Class
