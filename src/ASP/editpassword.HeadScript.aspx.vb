' Writes the client-side script for the password edit page into an HtmlTextWriter as one long run
' of appends, so the order of the calls is the order of the script text. Fixed script comes from
' stored UTF-8 resource ranges and short inline literals. The gaps between them are filled with
' control client IDs and per-user session values, so each literal only makes sense next to its
' neighbours. A few request and session checks decide which script lines are emitted, such as
' whether a grid in the parent frame is refreshed before the dialog closes. Every write is wrapped
' in a begin/end tracing pair, and those pairs have to stay balanced on every branch.
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

#Region "Methods"

    ''' <summary>
    ''' The script is built only by appending to the writer, so nothing written can be taken back,
    ''' and moving any call below moves the matching text in the browser script.
    ''' </summary>
    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        ' Each segment opens with a begin-tracing call that carries the page path, two numbers and
        ' a flag. It closes with an end-tracing call that carries only the writer. The arguments
        ' are passed as given and belong to the segment they precede.
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 2898, 4228, True})
        Me.WriteUTF8ResourceString(__w, 979, 4228, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 7126, 29, False})
        ' The multipage control's rendered client ID goes into that open string, so the
        ' browser-side lookup finds the element the server rendered under that ID.
        __w.Write(RadMultiPage1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 7155, 188, True})
        ' Closes the lookup, then sets the page view's height to its current offsetHeight in
        ' pixels: an offsetHeight of 412 becomes '412px'. It then opens a new $get(" string for
        ' the editor ID that follows.
        __w.Write(""");" & vbCrLf & "                var radPageHeight = pageView.get_element().offsetHeight;" & vbCrLf & "                pageView.get_element().style.height = parseInt(radPageHeight) + 'px';" & vbCrLf & "                $get(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 7343, 24, False})
        ' Fills the $get string with the editor's client ID.
        __w.Write(RadEditor1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 7367, 547, True})
        ' Fixed text between the editor ID and the second multipage lookup.
        Me.WriteUTF8ResourceString(__w, 5207, 547, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 7914, 29, False})
        __w.Write(RadMultiPage1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 7943, 188, True})
        __w.Write(""");" & vbCrLf & "                var radPageHeight = pageView.get_element().offsetHeight;" & vbCrLf & "                pageView.get_element().style.height = parseInt(radPageHeight) + 'px';" & vbCrLf & "                $get(""")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 8131, 24, False})
        __w.Write(RadEditor1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 8155, 4346, True})
        Me.WriteUTF8ResourceString(__w, 5754, 4347, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        ' The tracing for this condition begins before the If and is closed either inside the
        ' branch or after End If. With ViewPassword=true the calls run begin(38), end(40),
        ' begin(41), end(43), begin(44), end(46): three pairs. Without it, begin(38) is closed by
        ' end(46). Either way every begin is matched.
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 12501, 58, False})
        ' Query-string keys match regardless of case, but the value must be exactly true. So
        ' ?ViewPassword=true adds the chunk below. ?ViewPassword=True does not, and neither does a
        ' missing parameter, which is Nothing and compares as an empty string.
        If Request.QueryString("ViewPassword") = "true" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 12559, 294, True})
            ' Extra script emitted only in that view mode.
            Me.WriteUTF8ResourceString(__w, 10101, 294, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 12853, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 12865, 2363, True})
        Me.WriteUTF8ResourceString(__w, 10395, 2363, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 15228, 156, False})
        If Session("NavigatedFromAdministration") = "True" Or Request.QueryString("FromAuditing") = "true" Or Request.QueryString("viewpassword") = "true" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 15384, 118, True})
            ' Gets the enclosing window through GetRadWindow and closes it with "Confirmed" as the
            ' close argument.
            __w.Write(vbCrLf & "                var oWindow = GetRadWindow();" & vbCrLf & "                oWindow.close(""Confirmed"");            " & vbCrLf & "            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 15502, 118, False})
        Else
            ' Otherwise NavFrom picks which refresh function of the shell_frame window is called.
            ' Any value other than exactly PasswordsHome, including none, falls to the
            ' passwords-grid refresh.
            If Request.QueryString("NavFrom") = "PasswordsHome" Then
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 15620, 109, True})
                ' Passes PasswordSavedMessage, a script variable this method never declares. It
                ' therefore has to be in scope in the emitted script wherever this line runs.
                __w.Write(vbCrLf & "                    top.frames['shell_frame'].refreshHomePageGrids(PasswordSavedMessage);" & vbCrLf & "                ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 15729, 10, False})
            Else
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 15739, 109, True})
                ' Same call shape as the home-page refresh, aimed at the passwords grid and
                ' carrying the same message variable.
                __w.Write(vbCrLf & "                    top.frames['shell_frame'].refreshPasswordsGrid(PasswordSavedMessage);" & vbCrLf & "                ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 15848, 12, False})
            End If
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 15860, 108, True})
            ' Both refresh paths close the dialog only after the refresh call, so the parent is
            ' told to reload before this window goes away.
            __w.Write(vbCrLf & vbCrLf & "                var oWindow = GetRadWindow();" & vbCrLf & "                oWindow.close(""Confirmed"");" & vbCrLf & "            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 15968, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 15980, 83, True})
        ' Ends the function whose body was just emitted and starts CancelButtonClicked, whose body
        ' the next branch fills.
        __w.Write("            " & vbCrLf & "        }" & vbCrLf & vbCrLf & "        function CancelButtonClicked() {" & vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 16063, 156, False})
        If Session("NavigatedFromAdministration") = "True" Or Request.QueryString("FromAuditing") = "true" Or Request.QueryString("viewpassword") = "true" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 16219, 122, True})
            ' Cancelling from those entry points only closes the dialog, and it passes "Confirmed"
            ' as the save path does.
            __w.Write(vbCrLf & vbCrLf & "                var oWindow = GetRadWindow();" & vbCrLf & "                oWindow.close(""Confirmed"");" & vbCrLf & "            " & vbCrLf & "            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 16341, 120, False})
        Else
            ' On the other paths, cancel still refreshes the parent, but it calls the refresh
            ' functions with no message argument.
            If Request.QueryString("NavFrom") = "PasswordsHome" Then
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 16461, 89, True})
                ' Home-page refresh without a message, for NavFrom=PasswordsHome.
                __w.Write(vbCrLf & "                    top.frames['shell_frame'].refreshHomePageGrids();" & vbCrLf & "                ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 16550, 10, False})
            Else
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 16560, 89, True})
                ' Default refresh for any other NavFrom value, including a missing one.
                __w.Write(vbCrLf & "                    top.frames['shell_frame'].refreshPasswordsGrid();" & vbCrLf & "                ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 16649, 12, False})
            End If
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 16661, 110, True})
            ' The close again follows the refresh, in the same order as in the save handler.
            __w.Write(vbCrLf & vbCrLf & "                var oWindow = GetRadWindow();" & vbCrLf & "                oWindow.close(""Confirmed"");" & vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 16771, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 16783, 478, True})
        ' Fixed chunk ahead of the first session value.
        Me.WriteUTF8ResourceString(__w, 12758, 478, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 17261, 26, False})
        ' Session values are written as they are through Write(Object), which uses the value's
        ' text form. A missing entry is Nothing and writes nothing, which leaves an empty gap at
        ' that spot in the script.
        __w.Write(Session("PwnedCheck"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 17287, 495, True})
        Me.WriteUTF8ResourceString(__w, 13236, 495, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 17782, 46, False})
        __w.Write(Session("BadPasswordStrengthIndicator"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 17828, 7541, True})
        Me.WriteUTF8ResourceString(__w, 13731, 7542, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 25369, 60, False})
        ' Boolean test on the session entry; the chunk below is written only when it is True.
        If Session("UseRegExMatchingBadPasswords") = True Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 25429, 503, True})
            ' Extra script that appears only when that setting is on.
            Me.WriteUTF8ResourceString(__w, 21273, 503, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 25932, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 25944, 516, True})
        Me.WriteUTF8ResourceString(__w, 21776, 516, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 26460, 37, False})
        ' From here on, each session value sits inside a single-quoted script string. The text
        ' before it ends with an opening quote, and the literal after it closes with '; and opens
        ' the next declaration. With PreferredPasswordLength at 12 the output reads var
        ' PreferredPasswordLength = '12';, and with the entry missing it reads var
        ' PreferredPasswordLength = '';.
        __w.Write(Session("CalculationWeightings"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 26497, 47, True})
        ' Closes the weightings string and declares PreferredPasswordLength, leaving its quote
        ' open for the next write.
        __w.Write("';" & vbCrLf & "            var PreferredPasswordLength = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 26544, 39, False})
        ' Every policy value reaches the browser as a string whatever its server type, so the
        ' script has to convert numbers itself.
        __w.Write(Session("PreferredPasswordLength"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 26583, 50, True})
        __w.Write("';" & vbCrLf & "            var MinimumLowerCaseCharacters = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 26633, 42, False})
        __w.Write(Session("MinimumLowerCaseCharacters"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 26675, 48, True})
        __w.Write("';" & vbCrLf & "            var MinimumNumericCharacters = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 26723, 40, False})
        ' The minimum-count values follow the same quoted pattern. Their order here sets only the
        ' order of the declarations in the script.
        __w.Write(Session("MinimumNumericCharacters"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 26763, 47, True})
        __w.Write("';" & vbCrLf & "            var MinimumSymbolCharacters = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 26810, 39, False})
        __w.Write(Session("MinimumSymbolCharacters"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 26849, 50, True})
        __w.Write("';" & vbCrLf & "            var MinimumUpperCaseCharacters = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 26899, 42, False})
        __w.Write(Session("MinimumUpperCaseCharacters"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 26941, 49, True})
        __w.Write("';" & vbCrLf & "            var RequiresUpperAndLowerCase = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 26990, 41, False})
        ' A Boolean True in this entry is written as 'True' with a capital T, so any script
        ' comparing it has to expect that spelling.
        __w.Write(Session("RequiresUpperAndLowerCase"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 27031, 5296, True})
        ' Large fixed chunk after the policy declarations; it must begin by closing the quote left
        ' open above.
        Me.WriteUTF8ResourceString(__w, 22292, 5296, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 32327, 62, False})
        ' Chooses how a later spot in the script refreshes the parent. For PasswordsHome only a
        ' script comment is emitted, so nothing runs there.
        If Request.QueryString("NavFrom") = "PasswordsHome" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 32389, 95, True})
            __w.Write(vbCrLf & "                    //Do nothing as there is no auditing grid to update" & vbCrLf & "                    ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 32484, 10, False})
        Else
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 32494, 95, True})
            ' Any other NavFrom refreshes the passwords grid, passing an empty string as the
            ' message.
            __w.Write(vbCrLf & "                    top.frames['shell_frame'].refreshPasswordsGrid('');" & vbCrLf & "                    ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 32589, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 32601, 498, True})
        Me.WriteUTF8ResourceString(__w, 27588, 498, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 33099, 29, False})
        ' Inserts the image combo box's rendered client ID into the script, in the same way as the
        ' other ClientID writes.
        __w.Write(ImageComboBox.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 33128, 1294, True})
        Me.WriteUTF8ResourceString(__w, 28086, 1294, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 34422, 26, False})
        ' PwnedCheck is written a second time, in a later section of the script.
        __w.Write(Session("PwnedCheck"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 34448, 940, True})
        Me.WriteUTF8ResourceString(__w, 29380, 940, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 35388, 37, False})
        ' Written inside a quoted string that the next literal closes, in the same way as the
        ' policy values.
        __w.Write(Session("PreventBadPasswordUse"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 35425, 60, True})
        ' Closes that string and opens the BadPasswordStrengthIndicator declaration for this later
        ' section.
        __w.Write("';" & vbCrLf & "                    var BadPasswordStrengthIndicator = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 35485, 46, False})
        __w.Write(Session("BadPasswordStrengthIndicator"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 35531, 2188, True})
        ' The final fixed chunk and its tracing pair end the method, with every begin matched by
        ' an end.
        Me.WriteUTF8ResourceString(__w, 30320, 2188, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

#End Region

End Class
End Namespace
