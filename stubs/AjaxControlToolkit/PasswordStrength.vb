' Stand-in for the AjaxControlToolkit library's password strength extender: written from the page's calls only.

Namespace AjaxControlToolkit

    ''' <summary>
    ''' Rates the target text box in the browser as the user types and writes the rating into the
    ''' help label: PrefixText and the description of the reached level, with that level's style
    ''' as the label's class. The score (0-100) adds, by the weightings "length;numeric;casing;symbols",
    ''' how far the text meets the preferred length and the minimum counts of each kind of character.
    ''' Emits a small inline script; the rules set in code live in view state.
    ''' </summary>
    Public Class PasswordStrength
        Inherits Control

        Private Const Script As String =
            "(function (o) {" &
            " function part(count, min) { return min > 0 ? Math.min(count / min, 1) : (count > 0 ? 1 : 0); }" &
            " function rate() {" &
            "  var box = document.getElementById(o.target), help = document.getElementById(o.help); if (!box || !help) return;" &
            "  var t = box.value, w = o.weights.split(';').map(Number);" &
            "  var digits = (t.match(/[0-9]/g) || []).length, upper = (t.match(/[A-Z]/g) || []).length," &
            "   lower = (t.match(/[a-z]/g) || []).length, symbols = t.length - digits - upper - lower;" &
            "  var casing = o.upperAndLower ? Math.min(part(upper, o.minUpper), part(lower, o.minLower)) : (part(upper, o.minUpper) + part(lower, o.minLower)) / 2;" &
            "  var score = (w[0] || 0) * Math.min(t.length / Math.max(o.length, 1), 1) + (w[1] || 0) * part(digits, o.minNumeric)" &
            "   + (w[2] || 0) * casing + (w[3] || 0) * part(symbols, o.minSymbols);" &
            "  var texts = o.texts.split(';'), styles = o.styles.split(';');" &
            "  var level = Math.min(Math.floor(score * texts.length / 100), texts.length - 1);" &
            "  help.innerHTML = ''; help.appendChild(document.createTextNode(t.length ? o.prefix + texts[level] : ''));" &
            "  help.className = t.length ? (styles[level] || '') : ''; }" &
            " function hook() { var box = document.getElementById(o.target); if (box) { box.addEventListener('input', rate); box.addEventListener('keyup', rate); rate(); } }" &
            " if (document.readyState == 'loading') document.addEventListener('DOMContentLoaded', hook); else hook();" &
            "})({0});"

        Public Property TargetControlID As String
        Public Property HelpStatusLabelID As String
        Public Property PrefixText As String = ""
        Public Property TextStrengthDescriptions As String = ""
        Public Property TextStrengthDescriptionStyles As String = ""
        ' Placement and kind of the vendor's indicator; the rating always goes to the help label.
        Public Property BehaviorID As String
        Public Property DisplayPosition As DisplayPosition
        Public Property StrengthIndicatorType As StrengthIndicatorTypes

        Public Property CalculationWeightings As String
            Get
                Return If(CStr(ViewState("CalculationWeightings")), "50;15;15;20")
            End Get
            Set(value As String)
                ViewState("CalculationWeightings") = value
            End Set
        End Property

        Public Property PreferredPasswordLength As Integer
            Get
                Return If(ViewState("PreferredPasswordLength"), 0)
            End Get
            Set(value As Integer)
                ViewState("PreferredPasswordLength") = value
            End Set
        End Property

        Public Property MinimumNumericCharacters As Integer
            Get
                Return If(ViewState("MinimumNumericCharacters"), 0)
            End Get
            Set(value As Integer)
                ViewState("MinimumNumericCharacters") = value
            End Set
        End Property

        Public Property MinimumSymbolCharacters As Integer
            Get
                Return If(ViewState("MinimumSymbolCharacters"), 0)
            End Get
            Set(value As Integer)
                ViewState("MinimumSymbolCharacters") = value
            End Set
        End Property

        Public Property MinimumUpperCaseCharacters As Integer
            Get
                Return If(ViewState("MinimumUpperCaseCharacters"), 0)
            End Get
            Set(value As Integer)
                ViewState("MinimumUpperCaseCharacters") = value
            End Set
        End Property

        Public Property MinimumLowerCaseCharacters As Integer
            Get
                Return If(ViewState("MinimumLowerCaseCharacters"), 0)
            End Get
            Set(value As Integer)
                ViewState("MinimumLowerCaseCharacters") = value
            End Set
        End Property

        Public Property RequiresUpperAndLowerCaseCharacters As Boolean
            Get
                Return If(ViewState("RequiresUpperAndLowerCaseCharacters"), False)
            End Get
            Set(value As Boolean)
                ViewState("RequiresUpperAndLowerCaseCharacters") = value
            End Set
        End Property

        ''' <summary>Client ID of a control named in the same naming container, or the name itself.</summary>
        Private Function ClientIdOf(id As String) As String
            Dim found = If(String.IsNullOrEmpty(id), Nothing, NamingContainer.FindControl(id))
            Return If(found Is Nothing, id, found.ClientID)
        End Function

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            Dim settings As New Dictionary(Of String, Object) From {
                {"target", ClientIdOf(TargetControlID)}, {"help", ClientIdOf(HelpStatusLabelID)},
                {"prefix", PrefixText}, {"texts", TextStrengthDescriptions}, {"styles", TextStrengthDescriptionStyles},
                {"weights", CalculationWeightings}, {"length", PreferredPasswordLength},
                {"minNumeric", MinimumNumericCharacters}, {"minSymbols", MinimumSymbolCharacters},
                {"minUpper", MinimumUpperCaseCharacters}, {"minLower", MinimumLowerCaseCharacters},
                {"upperAndLower", RequiresUpperAndLowerCaseCharacters}}
            ' "</" is escaped so no setting can close the script element.
            Dim json = New JavaScriptSerializer().Serialize(settings).Replace("</", "<\/")
            writer.Write("<script type=""text/javascript"">" & Script.Replace("{0}", json) & "</script>")
        End Sub

    End Class

    Public Enum StrengthIndicatorTypes
        Text
    End Enum

    Public Enum DisplayPosition
        AboveLeft
    End Enum

End Namespace
