' Holds state that the program's forms share, as public string fields, and three helpers: one
' keeps toolbar search boxes at their designed width, one makes typed text literal inside a LIKE
' filter, and one turns command-line switches into two licence flags. Every field lives once for
' the whole application, so a value written by one form stays until another form overwrites it.
' The two licence flags start False and change only when processcommandline runs, so code that
' reads them sees the switches only after that call.
#Region "Imports "


#End Region

''' <summary>
''' Friend limits everything here to this assembly even where members are marked Public, and module
''' members need no instance, so any form can use them by bare name.
''' </summary>
Friend Module Module2

#Region "NSPE"


    ''' <summary>
    ''' In VB.NET one As clause types every name in the list, so each of Wpqr1 to Wpqr122 is a
    ''' String that starts as Nothing until some code assigns it.
    ''' </summary>
    Public Wpqr1, Wpqr2, Wpqr3, Wpqr4, Wpqr5, Wpqr6, Wpqr7, Wpqr8, Wpqr9, Wpqr10, Wpqr11, Wpqr12, Wpqr13, Wpqr14, Wpqr15, Wpqr16, Wpqr17, Wpqr18, Wpqr19, Wpqr20, Wpqr21, Wpqr22, Wpqr23, Wpqr24, Wpqr25, Wpqr26, Wpqr27, Wpqr28, Wpqr29, Wpqr30, Wpqr31, Wpqr32, Wpqr33, Wpqr34, Wpqr35, Wpqr36, Wpqr37, Wpqr38, Wpqr39, Wpqr40, Wpqr41, Wpqr42, Wpqr43, Wpqr44, Wpqr45, Wpqr46, Wpqr47, Wpqr48, Wpqr49, Wpqr50, Wpqr51, Wpqr52, Wpqr53, Wpqr54, Wpqr55, Wpqr56, Wpqr57, Wpqr58, Wpqr59, Wpqr60, Wpqr61, Wpqr62, Wpqr63, Wpqr64, Wpqr65, Wpqr66, Wpqr67, Wpqr68, Wpqr69, Wpqr70, Wpqr71, Wpqr72, Wpqr73, Wpqr74, Wpqr75, Wpqr76, Wpqr77, Wpqr78, Wpqr79, Wpqr80, Wpqr81, Wpqr82, Wpqr83, Wpqr84, Wpqr85, Wpqr86, Wpqr87, Wpqr88, Wpqr89, Wpqr90, Wpqr91, Wpqr92, Wpqr93, Wpqr94, Wpqr95, Wpqr96, Wpqr97, Wpqr98, Wpqr99, Wpqr100, Wpqr101, Wpqr102, Wpqr103, Wpqr104, Wpqr105, Wpqr106, Wpqr107, Wpqr108, Wpqr109, Wpqr110, Wpqr111, Wpqr112, Wpqr113, Wpqr114, Wpqr115, Wpqr116, Wpqr117, Wpqr118, Wpqr119, Wpqr120, Wpqr121, Wpqr122 As String
    ''' <summary>
    ''' Continues the same numbered run from Wpqr123 up to Wpqr250, split over two declarations,
    ''' with every field again a String that starts as Nothing.
    ''' </summary>
    Public Wpqr123, Wpqr124, Wpqr125, Wpqr126, Wpqr127, Wpqr128, Wpqr129, Wpqr130, Wpqr131, Wpqr132, Wpqr133, Wpqr134, Wpqr135, Wpqr136, Wpqr137, Wpqr138, Wpqr139, Wpqr140, Wpqr141, Wpqr142, Wpqr143, Wpqr144, Wpqr145, Wpqr146, Wpqr147, Wpqr148, Wpqr149, Wpqr150, Wpqr151, Wpqr152, Wpqr153, Wpqr154, Wpqr155, Wpqr156, Wpqr157, Wpqr158, Wpqr159, Wpqr160, Wpqr161, Wpqr162, Wpqr163, Wpqr164, Wpqr165, Wpqr166, Wpqr167, Wpqr168, Wpqr169, Wpqr170, Wpqr171, Wpqr172, Wpqr173, Wpqr174, Wpqr175, Wpqr176, Wpqr177, Wpqr178, Wpqr179, Wpqr180, Wpqr181, Wpqr182, Wpqr183, Wpqr184, Wpqr185, Wpqr186, Wpqr187, Wpqr188, Wpqr189, Wpqr190, Wpqr191, Wpqr192, Wpqr193, Wpqr194, Wpqr195, Wpqr196, Wpqr197, Wpqr198, Wpqr199, Wpqr200, Wpqr201, Wpqr202, Wpqr203, Wpqr204, Wpqr205, Wpqr206, Wpqr207, Wpqr208, Wpqr209, Wpqr210, Wpqr211, Wpqr212, Wpqr213, Wpqr214, Wpqr215, Wpqr216, Wpqr217, Wpqr218, Wpqr219, Wpqr220, Wpqr221, Wpqr222, Wpqr223, Wpqr224, Wpqr225, Wpqr226, Wpqr227, Wpqr228, Wpqr229, Wpqr230, Wpqr231, Wpqr232, Wpqr233, Wpqr234, Wpqr235, Wpqr236, Wpqr237, Wpqr238, Wpqr239, Wpqr240, Wpqr241, Wpqr242, Wpqr243, Wpqr244, Wpqr245, Wpqr246, Wpqr247, Wpqr248, Wpqr249, Wpqr250 As String
#End Region

#Region "Forms"


    ''' <summary>
    ''' The values one form hands to another: the heat-input rows (Svetsdata), the material rows picked
    ''' in the databases (ASTgrund, ENgrund, Tillsats, Skydd) and the files opened in WordPad.
    ''' </summary>
    Public Svetsdata1, Svetsdata2, Svetsdata3, Svetsdata4, Svetsdata5, Svetsdata6, Svetsdata7, Svetsdata8, Svetsdata9, Svetsdata10, Svetsdata11, Svetsdata12, Svetsdata13, Svetsdata14, Svetsdata15, Svetsdata16, Svetsdata17, Svetsdata18, Svetsdata19, Svetsdata20, Svetsdata21, Svetsdata22, Svetsdata23, Svetsdata24, Svetsdata25, Svetsdata26, Svetsdata27, Svetsdata28, Svetsdata29, Svetsdata30, Svetsdata31, Svetsdata32, Svetsdata33, Svetsdata34, Svetsdata35, Svetsdata36, Svetsdata37, Svetsdata38, Svetsdata39, Svetsdata40, Svetsdata41, Svetsdata42, Svetsdata43, Svetsdata44, Svetsdata45, Svetsdata46, Svetsdata47, Svetsdata48, Svetsdata49, Svetsdata50, Svetsdata51, Svetsdata52, Svetsdata53, Svetsdata54, Svetsdata55, Svetsdata56, Svetsdata57, Svetsdata58, Svetsdata59, Svetsdata60, Svetsdata61, Svetsdata62, Svetsdata63, Svetsdata64, Svetsdata65, Svetsdata66, Svetsdata67, Svetsdata68, Svetsdata69, Svetsdata70, Svetsdata71, Svetsdata72, Svetsdata73, Svetsdata74, Svetsdata75, Svetsdata76, Svetsdata77, Svetsdata78, Svetsdata79, Svetsdata80, Svetsdata81, Svetsdata82, Svetsdata83, Svetsdata84, Svetsdata85, Svetsdata86, Svetsdata87, Svetsdata88, Svetsdata89, Svetsdata90, Svetsdata91, Svetsdata92, Svetsdata93, Svetsdata94, Svetsdata95, Svetsdata96, Svetsdata97, Svetsdata98, Svetsdata99, Svetsdata100, Svetsdata101, Svetsdata102, Svetsdata103, Svetsdata104, Svetsdata105, Svetsdata106, Svetsdata107, Svetsdata108, Svetsdata109, Svetsdata110, Svetsdata111, Svetsdata112, Svetsdata113, Svetsdata114, Svetsdata115, Svetsdata116, Svetsdata117, Svetsdata118, Svetsdata119, Svetsdata120, Svetsdata121, Svetsdata122, Svetsdata123, Svetsdata124, Svetsdata125, Svetsdata126, Svetsdata127, Svetsdata128, Svetsdata129, Svetsdata130, Svetsdata131, Svetsdata132, Svetsdata133, Svetsdata134, Svetsdata135, Svetsdata136, Svetsdata137, Svetsdata138, Svetsdata139, Svetsdata140, Svetsdata141, Svetsdata142, Svetsdata143, Svetsdata144, Svetsdata145, Svetsdata146, Svetsdata147, Svetsdata148, Svetsdata149, Svetsdata150, Svetsdata151, Svetsdata152, Svetsdata153, Svetsdata154, Svetsdata155, Svetsdata156, Svetsdata157, Svetsdata158, Svetsdata159, Svetsdata160, Svetsdata161, Svetsdata162, Svetsdata163, Svetsdata164, Svetsdata165, Svetsdata166, Svetsdata167, Svetsdata168, Svetsdata169, Svetsdata170, Svetsdata171, Svetsdata172, Svetsdata173, Svetsdata174, Svetsdata175, Svetsdata176, Svetsdata177, Svetsdata178, Svetsdata179, Svetsdata180, Svetsdata181, Svetsdata182, Svetsdata183, Svetsdata184, Svetsdata185, Svetsdata186, Svetsdata187, Svetsdata188, Svetsdata189, Svetsdata190, Svetsdata191, Svetsdata192, Svetsdata193, Svetsdata194, Svetsdata195, Svetsdata196, Svetsdata197, Svetsdata198, Svetsdata199, Svetsdata200, Svetsdata201, Svetsdata202, Svetsdata203, Svetsdata204, Svetsdata205, Svetsdata206, Svetsdata207, Svetsdata208, Svetsdata209, Svetsdata210, Svetsdata211, Svetsdata212, Svetsdata213, Svetsdata214, Svetsdata215, Svetsdata216, Svetsdata217, Svetsdata218, Svetsdata219, Svetsdata220, Svetsdata221, Svetsdata222, Svetsdata223, Svetsdata224, Svetsdata225, Svetsdata226, Svetsdata227, Svetsdata228, Svetsdata229, Svetsdata230, Svetsdata231, Svetsdata232, Svetsdata233, Svetsdata234, Svetsdata235, Svetsdata236, Svetsdata237, Svetsdata238, Svetsdata239, Svetsdata240, Svetsdata241, Svetsdata242, Svetsdata243, Svetsdata244, Svetsdata245, Svetsdata246, Svetsdata247, Svetsdata248, Svetsdata249, Svetsdata250, Svetsdata251, Svetsdata252, Svetsdata253, Svetsdata254, Svetsdata255, Svetsdata256, Svetsdata257, Svetsdata258, Svetsdata259, Svetsdata260, Svetsdata261, Svetsdata262, Svetsdata263, Svetsdata264, Svetsdata265, Svetsdata266, Svetsdata267, Svetsdata268, Svetsdata269, Svetsdata270, Svetsdata271, Svetsdata272, Svetsdata273, Svetsdata274, Svetsdata275, Svetsdata276, Svetsdata277, Svetsdata278, Svetsdata279, Svetsdata280, Svetsdata281, Svetsdata282, Svetsdata283, Svetsdata284, Svetsdata285, Svetsdata286, Svetsdata287, Svetsdata288, Svetsdata289, Svetsdata290 As String
    ''' <summary>
    ''' Fifteen numbered strings, ASTgrund1 to ASTgrund15, that carry one picked row from form to
    ''' form.
    ''' </summary>
    Public ASTgrund1, ASTgrund2, ASTgrund3, ASTgrund4, ASTgrund5, ASTgrund6, ASTgrund7, ASTgrund8, ASTgrund9, ASTgrund10, ASTgrund11, ASTgrund12, ASTgrund13, ASTgrund14, ASTgrund15 As String
    ''' <summary>
    ''' Fifteen numbered strings, ENgrund1 to ENgrund15, laid out the same way as the ASTgrund set.
    ''' </summary>
    Public ENgrund1, ENgrund2, ENgrund3, ENgrund4, ENgrund5, ENgrund6, ENgrund7, ENgrund8, ENgrund9, ENgrund10, ENgrund11, ENgrund12, ENgrund13, ENgrund14, ENgrund15 As String
    ''' <summary>
    ''' Fifteen numbered strings, Tillsats1 to Tillsats15, again one picked row per set.
    ''' </summary>
    Public Tillsats1, Tillsats2, Tillsats3, Tillsats4, Tillsats5, Tillsats6, Tillsats7, Tillsats8, Tillsats9, Tillsats10, Tillsats11, Tillsats12, Tillsats13, Tillsats14, Tillsats15 As String
    ''' <summary>
    ''' Only two strings, Skydd1 and Skydd2, unlike the fifteen of each set above.
    ''' </summary>
    Public Skydd1, Skydd2 As String
    ''' <summary>
    ''' Both names are typed String by the shared As clause, like the fields above.
    ''' </summary>
    Public NamnMall_WPS, DOC As String

    ''' <summary>
    ''' Mono sizes a ToolStripTextBox to its text, so an empty search box is 0 px wide: the hosted
    ''' box's MinimumSize keeps the width the designer gave it (called before the strip's layout).
    ''' </summary>
    Public Sub KeepDesignedWidth(ByVal ParamArray boxes() As ToolStripTextBox)
        ' With ParamArray a caller passes any number of boxes, and a call with none gives an empty
        ' array, so the loop does nothing.
        For Each box As ToolStripTextBox In boxes
            ' The width is read at call time, so a box the designer made 150 px gets a minimum of
            ' 150 by 0, and a height of 0 leaves the height free.
            box.TextBox.MinimumSize = New Size(box.Width, 0)
        Next
    End Sub

    ''' <summary>
    ''' Makes typed search text literal inside a LIKE filter: quotes are doubled, and brackets and
    ''' the wildcards * and % are each put in brackets, so S*5 gives S[*]5.
    ''' </summary>
    Public Function EscapeLike(ByVal text As String) As String
        ' The text must not be Nothing, because For Each then has no string to walk; an empty
        ' string returns an empty string.
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In text
            Select Case c
                ' Each special character goes inside its own brackets, so 50% becomes 50[%] and a
                ' closing bracket becomes []].
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    ' Doubling the quote keeps it inside the filter's quoted literal, so O'Neil
                    ' becomes O''Neil and the literal does not end early.
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        ' The result is only for use inside a quoted LIKE pattern; any wildcard the caller adds
        ' around it, such as a trailing *, must be added after escaping.
        Return sb.ToString()
    End Function
#End Region

#Region "Licens"


    ''' <summary>
    ''' Set from the command line: /system keeps the licence for all users of the computer and
    ''' /verbose shows what the licence check finds.
    ''' </summary>
    Public systemlicense, verboselicens As Boolean

    ''' <summary>
    ''' Reads each argument once and sets a flag on a match; arguments it does not know are ignored,
    ''' and no flag is ever set back to False here.
    ''' </summary>
    Public Sub processcommandline()
        For Each arg As String In My.Application.CommandLineArgs
            ' TrimStart strips every leading slash or dash and ToLower removes case, so /system,
            ' -SYSTEM and --System all match the first case.
            Select Case arg.TrimStart("/"c, "-"c).ToLower()
                Case "system" : systemlicense = True
                Case "verbose" : verboselicens = True
            End Select
        Next
    End Sub
#End Region

End Module
