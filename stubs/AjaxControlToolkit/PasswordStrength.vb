' Stand-in for the AJAX Control Toolkit's PasswordStrength extender, which no registry here
' serves, written from the page's calls: src/ASP/Default.aspx.AuthenticationOption.vb builds it
' on the Password box and src/*.vb hands it the password strength policy. It renders a plain
' script (no other script needed) that rates the box as the user types, with the same score as
' the library's Password.getPasswordStrength, and says in the help label what the password still
' lacks.
Namespace AjaxControlToolkit

    ''' <summary>Where the strength text shows beside the target box: the one place the page uses.</summary>
    Public Enum DisplayPosition
        AboveLeft
    End Enum

    ''' <summary>How the strength shows: as text, the one kind the page uses.</summary>
    Public Enum StrengthIndicatorTypes
        Text
    End Enum

    Public Class PasswordStrength
        Inherits Control

        ' The policy values are set on the first load only, so they live in view state to serve
        ' the meter after a postback too.
        Public Property TargetControlID As String
            Get
                Return CStr(ViewState("TargetControlID"))
            End Get
            Set(value As String)
                ViewState("TargetControlID") = value
            End Set
        End Property

        Public Property HelpStatusLabelID As String
            Get
                Return CStr(ViewState("HelpStatusLabelID"))
            End Get
            Set(value As String)
                ViewState("HelpStatusLabelID") = value
            End Set
        End Property

        Public Property PrefixText As String
            Get
                Return CStr(ViewState("PrefixText"))
            End Get
            Set(value As String)
                ViewState("PrefixText") = value
            End Set
        End Property

        Public Property DisplayPosition As DisplayPosition
            Get
                If ViewState("DisplayPosition") Is Nothing Then Return AjaxControlToolkit.DisplayPosition.AboveLeft
                Return CType(ViewState("DisplayPosition"), DisplayPosition)
            End Get
            Set(value As DisplayPosition)
                ViewState("DisplayPosition") = value
            End Set
        End Property

        Public Property StrengthIndicatorType As StrengthIndicatorTypes
            Get
                If ViewState("StrengthIndicatorType") Is Nothing Then Return StrengthIndicatorTypes.Text
                Return CType(ViewState("StrengthIndicatorType"), StrengthIndicatorTypes)
            End Get
            Set(value As StrengthIndicatorTypes)
                ViewState("StrengthIndicatorType") = value
            End Set
        End Property

        ''' <summary>Descriptions from weakest to strongest, joined by ";".</summary>
        Public Property TextStrengthDescriptions As String
            Get
                Return CStr(ViewState("TextStrengthDescriptions"))
            End Get
            Set(value As String)
                ViewState("TextStrengthDescriptions") = value
            End Set
        End Property

        ''' <summary>A CSS class for each description, joined by ";".</summary>
        Public Property TextStrengthDescriptionStyles As String
            Get
                Return CStr(ViewState("TextStrengthDescriptionStyles"))
            End Get
            Set(value As String)
                ViewState("TextStrengthDescriptionStyles") = value
            End Set
        End Property

        ''' <summary>"L;N;C;S": the points for length, numbers, casing and symbols.</summary>
        Public Property CalculationWeightings As String
            Get
                Return CStr(ViewState("CalculationWeightings"))
            End Get
            Set(value As String)
                ViewState("CalculationWeightings") = value
            End Set
        End Property

        Public Property MinimumLowerCaseCharacters As Integer
            Get
                Return CInt(If(ViewState("MinimumLowerCaseCharacters"), 0))
            End Get
            Set(value As Integer)
                ViewState("MinimumLowerCaseCharacters") = value
            End Set
        End Property

        Public Property MinimumNumericCharacters As Integer
            Get
                Return CInt(If(ViewState("MinimumNumericCharacters"), 0))
            End Get
            Set(value As Integer)
                ViewState("MinimumNumericCharacters") = value
            End Set
        End Property

        Public Property MinimumSymbolCharacters As Integer
            Get
                Return CInt(If(ViewState("MinimumSymbolCharacters"), 0))
            End Get
            Set(value As Integer)
                ViewState("MinimumSymbolCharacters") = value
            End Set
        End Property

        Public Property MinimumUpperCaseCharacters As Integer
            Get
                Return CInt(If(ViewState("MinimumUpperCaseCharacters"), 0))
            End Get
            Set(value As Integer)
                ViewState("MinimumUpperCaseCharacters") = value
            End Set
        End Property

        Public Property PreferredPasswordLength As Integer
            Get
                Return CInt(If(ViewState("PreferredPasswordLength"), 0))
            End Get
            Set(value As Integer)
                ViewState("PreferredPasswordLength") = value
            End Set
        End Property

        Public Property RequiresUpperAndLowerCaseCharacters As Boolean
            Get
                Return CBool(If(ViewState("RequiresUpperAndLowerCaseCharacters"), False))
            End Get
            Set(value As Boolean)
                ViewState("RequiresUpperAndLowerCaseCharacters") = value
            End Set
        End Property

        ' The meter. o holds the settings the server writes after it. It scores as the library's
        ' Password.getPasswordStrength does, in the same order of operations: lower-case and
        ' upper-case letters, decimal digits, and as symbols every character that is neither a
        ' letter nor a digit; part(count, min) = Min(1, count / Max(1, min)); the score is the
        ' sum of the four shares, rounded (halves up) and clamped to 0..100.
        Private Const MeterScript As String = "
(function (o) {
    var box = document.getElementById(o.target);
    if (!box) { return; }
    var indicator = null;
    function part(count, min) { return Math.min(1, count / Math.max(1, min)); }
    function more(n, one, many) { return n + ' more ' + (n == 1 ? one : many); }
    function update() {
        var text = box.value, lower = 0, upper = 0, digits = 0, symbols = 0, i, c;
        for (i = 0; i < text.length; i++) {
            c = text.charAt(i);
            if (/\p{Ll}/u.test(c)) { lower++; }
            else if (/\p{Lu}/u.test(c)) { upper++; }
            else if (/\p{Nd}/u.test(c)) { digits++; }
            else if (!/\p{L}/u.test(c)) { symbols++; }
        }
        var w = o.weights;
        var casing = o.both ? (part(lower, o.lower) + part(upper, o.upper)) / 2 : part(lower + upper, o.lower + o.upper);
        var score = w[0] * part(text.length, o.length) + w[1] * part(digits, o.number) + w[2] * casing + w[3] * part(symbols, o.symbol);
        score = Math.min(100, Math.max(0, Math.round(score)));

        var lacks = [];
        if (text.length < o.length) { lacks.push(more(o.length - text.length, 'character', 'characters')); }
        if (digits < o.number) { lacks.push(more(o.number - digits, 'number', 'numbers')); }
        if (o.both) {
            if (lower < o.lower) { lacks.push(more(o.lower - lower, 'lower case letter', 'lower case letters')); }
            if (upper < o.upper) { lacks.push(more(o.upper - upper, 'upper case letter', 'upper case letters')); }
        } else if (lower + upper < o.lower + o.upper) {
            lacks.push(more(o.lower + o.upper - lower - upper, 'letter', 'letters'));
        }
        if (symbols < o.symbol) { lacks.push(more(o.symbol - symbols, 'symbol', 'symbols')); }
        var help = document.getElementById(o.help);
        if (help) { help.textContent = text == '' || lacks.length == 0 ? '' : 'Still needed: ' + lacks.join(', ') + '.'; }

        if (!indicator) {
            indicator = document.createElement('span');
            indicator.id = o.id;
            indicator.style.position = 'absolute';
            indicator.style.whiteSpace = 'nowrap';
            document.body.appendChild(indicator);
        }
        if (text == '') { indicator.style.display = 'none'; return; }
        var band = Math.min(o.texts.length - 1, Math.floor(score * o.texts.length / 100));
        indicator.textContent = o.prefix + o.texts[band];
        indicator.className = o.styles[band] || '';
        indicator.style.display = '';
        // AboveLeft: on the box's left edge, just above it.
        var rect = box.getBoundingClientRect();
        indicator.style.left = (rect.left + window.pageXOffset) + 'px';
        indicator.style.top = (rect.top + window.pageYOffset - indicator.offsetHeight) + 'px';
    }
    box.addEventListener('input', update);
    box.addEventListener('focus', update);
    box.addEventListener('blur', function () { if (indicator) { indicator.style.display = 'none'; } });
})"

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            writer.Write("<script type=""text/javascript"">")
            writer.Write(MeterScript)
            writer.Write("({")
            writer.Write("id: " & Quote(ClientID))
            writer.Write(", target: " & Quote(FindClientID(TargetControlID)))
            writer.Write(", help: " & Quote(FindClientID(HelpStatusLabelID)))
            writer.Write(", prefix: " & Quote(PrefixText))
            writer.Write(", texts: " & QuoteList(TextStrengthDescriptions))
            writer.Write(", styles: " & QuoteList(TextStrengthDescriptionStyles))
            writer.Write(", weights: [" & String.Join(", ", Weightings()) & "]")
            writer.Write(", length: " & PreferredPasswordLength)
            writer.Write(", number: " & MinimumNumericCharacters)
            writer.Write(", lower: " & MinimumLowerCaseCharacters)
            writer.Write(", upper: " & MinimumUpperCaseCharacters)
            writer.Write(", symbol: " & MinimumSymbolCharacters)
            writer.Write(", both: " & If(RequiresUpperAndLowerCaseCharacters, "true", "false"))
            writer.Write("});</script>")
        End Sub

        ''' <summary>
        ''' The four weightings, read as the library reads them: "25;25;25;25" unless they are four
        ''' integers, none negative, summing to 100.
        ''' </summary>
        Private Function Weightings() As Integer()
            Dim parts As String() = If(CalculationWeightings, "").Split(";"c)
            Dim values(3) As Integer

            If parts.Length = 4 Then
                Dim valid As Boolean = True
                For i As Integer = 0 To 3
                    If Not Integer.TryParse(parts(i).Trim(), values(i)) OrElse values(i) < 0 Then valid = False
                Next
                If valid AndAlso values(0) + values(1) + values(2) + values(3) = 100 Then Return values
            End If

            Return New Integer() {25, 25, 25, 25}
        End Function

        ''' <summary>The client ID of a control in this control's naming container.</summary>
        Private Function FindClientID(id As String) As String
            Dim found As Control = NamingContainer.FindControl(id)
            If found Is Nothing Then Return id
            Return found.ClientID
        End Function

        Private Shared Function Quote(value As String) As String
            Return "'" & HttpUtility.JavaScriptStringEncode(If(value, "")) & "'"
        End Function

        ''' <summary>A JavaScript array of the ";"-separated parts; one empty part when empty.</summary>
        Private Shared Function QuoteList(value As String) As String
            Dim items As New List(Of String)
            For Each item As String In If(value, "").Split(";"c)
                items.Add(Quote(item))
            Next
            Return "[" & String.Join(", ", items) & "]"
        End Function

    End Class

End Namespace
