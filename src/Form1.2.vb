' Declares one button field on the form and imports timer, mail, printing, report and threading
' namespaces.
Imports System.Timers
Imports System.Web
Imports System.Web.Mail
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Threading


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' WithEvents lets methods bind this button's events through a Handles clause.
    ''' </summary>
    Private WithEvents Sleep As System.Windows.Forms.Button

End Class
