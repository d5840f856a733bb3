' The suite's dialogs that FenraRel holds, under the names this part calls them by. Each inherits
' the FenraRel form, so that VB makes its default instance (HelpDialog1.ShowDialog()) here too.

Public Class HelpDialog1
    Inherits FenraRel.Help
End Class

Public Class aboutclient
    Inherits FenraRel.AboutClient
End Class

Public Class aboutweb
    Inherits FenraRel.about
End Class

Public Class Preference
    Inherits FenraRel.frmSettings
End Class
