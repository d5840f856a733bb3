''' <summary>
''' Two button handlers switch the first local area connection on or off through the late-bound
''' Shell.Application COM object. Each finds the Network Connections item in the Control Panel
''' namespace, then the first child whose name contains "Local Area Connection" regardless of case,
''' and then reads that connection's shell verbs. Button2 runs the Disable verb and Button3 the
''' Enable verb, each only when the verbs show the connection is in the opposite state. Any failed
''' lookup shows a message box and stops. The handlers share no state and repeat the whole search on
''' every click, while OK and Cancel set DialogResult and close the form.
''' </summary>
Public Class connecterDialog2
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Declarations without As are Object, so every member call below is late-bound and
        ' resolved only at run time.
        Dim objShell
        Dim objNetWorkFolder
        Dim objFN_Item
        Dim objLocalAreaConnections

        Const ssfCONTROLS = 3 'MyComputer\Control Panel
        Const conNetworkConnections = "Network Connections"
        Const conLocalAreaConnection = "Local Area Connection"
        ' Verb names are compared exactly, including the "&" accelerator marker, so a menu entry
        ' labelled any other way will not match.
        Const conVerbEnable = "En&able"
        Const conVerbDisable = "Disa&ble"

        Dim objControlPanel
        Dim blnLocalAreaExists
        Dim objVerbEnable, objVerbDisable
        Dim objVerb


        'Following code demonstrates disabling your Local Area Connection

        'NOTE: You must run this code in eleveated mode if you are a Vista or Windows 7 user

        objShell = CreateObject("Shell.Application")

        If objShell Is Nothing Then

            MsgBox("Fooey")

        Else

            objControlPanel = objShell.NameSpace(ssfCONTROLS)

            objNetWorkFolder = Nothing

            ' Display names are compared exactly and case-sensitively, and Exit For keeps the
            ' folder of the first matching item.
            For Each objFN_Item In objControlPanel.Items

                If objFN_Item.Name = conNetworkConnections Then
                    objNetWorkFolder = objFN_Item.GetFolder
                    Exit For
                End If

            Next

            ' Reached when no Control Panel item matched, which leaves objNetWorkFolder as
            ' Nothing.
            If objNetWorkFolder Is Nothing Then

                MsgBox("Network folder not found")

            Else

                objLocalAreaConnections = Nothing
                For Each objFN_Item In objNetWorkFolder.Items

                    ' This is a case-insensitive substring match, so a connection named, say,
                    ' "Local Area Connection 2" also qualifies, and the first one enumerated wins.
                    If InStr(LCase(objFN_Item.Name), LCase(conLocalAreaConnection)) <> 0 Then
                        objLocalAreaConnections = objFN_Item
                        Exit For
                    End If
                Next

                If objLocalAreaConnections Is Nothing Then

                    MsgBox("Network Connection not found")

                Else

                    ' The flag stays True only when no verb named conVerbEnable is found, and the
                    ' Disable step reads that as the connection being enabled.
                    blnLocalAreaExists = True 'avoid possible error if verb missing

                    objVerbEnable = Nothing
                    objVerbDisable = Nothing

                    ' The loop never exits early, so both verbs are captured when both are
                    ' present.
                    For Each objVerb In objLocalAreaConnections.Verbs

                        If objVerb.Name = conVerbEnable Then
                            objVerbEnable = objVerb
                            blnLocalAreaExists = False
                        End If
                        If objVerb.Name = conVerbDisable Then
                            objVerbDisable = objVerb
                        End If

                    Next

                    ' Disable runs only when no Enable verb was found, so an already disabled
                    ' connection is left alone, and only when a Disable verb was found.
                    If blnLocalAreaExists AndAlso objVerbDisable IsNot Nothing Then objVerbDisable.DoIt()

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Mirrors Button2 step for step, and only the final verb check and call differ.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click


        Dim objShell
        Dim objNetWorkFolder
        Dim objFN_Item
        Dim objLocalAreaConnections

        Const ssfCONTROLS = 3 'MyComputer\Control Panel
        Const conNetworkConnections = "Network Connections"
        Const conLocalAreaConnection = "Local Area Connection"
        Const conVerbEnable = "En&able"
        Const conVerbDisable = "Disa&ble"

        Dim objControlPanel
        Dim blnLocalAreaExists
        Dim objVerbEnable, objVerbDisable
        Dim objVerb


        'Following code demonstrates enabling your Local Area Connection

        'NOTE: You must run this code in eleveated mode if you are a Vista or Windows 7 user


        objShell = CreateObject("Shell.Application")

        If objShell Is Nothing Then

            MsgBox("Fooey")

        Else

            objControlPanel = objShell.NameSpace(ssfCONTROLS)

            objNetWorkFolder = Nothing

            For Each objFN_Item In objControlPanel.Items

                If objFN_Item.Name = conNetworkConnections Then
                    objNetWorkFolder = objFN_Item.GetFolder
                    Exit For
                End If

            Next

            If objNetWorkFolder Is Nothing Then

                MsgBox("Network folder not found")

            Else

                objLocalAreaConnections = Nothing
                For Each objFN_Item In objNetWorkFolder.Items

                    If InStr(LCase(objFN_Item.Name), LCase(conLocalAreaConnection)) <> 0 Then
                        objLocalAreaConnections = objFN_Item
                        Exit For
                    End If
                Next

                If objLocalAreaConnections Is Nothing Then

                    MsgBox("Network Connection not found")

                Else

                    blnLocalAreaExists = True 'avoid possible error if verb missing

                    objVerbEnable = Nothing
                    objVerbDisable = Nothing

                    For Each objVerb In objLocalAreaConnections.Verbs

                        If objVerb.Name = conVerbEnable Then
                            objVerbEnable = objVerb
                            blnLocalAreaExists = False
                        End If
                        If objVerb.Name = conVerbDisable Then
                            objVerbDisable = objVerb
                        End If

                    Next

                    ' No Enable verb means there is nothing to enable, so the handler returns
                    ' silently without showing a message.
                    If blnLocalAreaExists Then Exit Sub

                    ' Reaching this line implies the Enable verb was seen, so objVerbEnable is not
                    ' Nothing here.
                    objVerbEnable.DoIt()

                End If

            End If

        End If

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub connecterDialog2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
