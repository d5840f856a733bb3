''' <summary>
''' The COM interface through which a page's document runs commands of a command group.
''' </summary>
<ComImport(), Guid("b722bccb-4e68-101b-a2bc-00aa00404770"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)>
Public Interface IOleCommandTarget
    Sub QueryStatus(ByRef pguidCmdGroup As Guid, cCmds As Integer, prgCmds As IntPtr, pCmdText As IntPtr)
    Sub Exec(ByRef pguidCmdGroup As Guid, nCmdID As OLECMDID, nCmdexecopt As Integer, ByRef pvaIn As Object, ByRef pvaOut As Object)
End Interface

''' <summary>The command ids that Form1 runs in its cmdGUID command group.</summary>
Public Enum OLECMDID
    OLECMDID_FIND = 1
    OLECMDID_VIEWSOURCE = 2
End Enum
