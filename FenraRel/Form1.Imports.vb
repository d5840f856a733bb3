Imports System.Drawing.Drawing2D
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.Utils.Taskbar
Imports DevExpress.XtraEditors
Imports System.Net.Mail

Partial Public Class Form1
    Inherits Form

End Class
