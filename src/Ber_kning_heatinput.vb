Partial Public Class Beräkning_heatinput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextChanged is raised when code assigns Text as well as when the user types. Code that
    ''' writes into a box therefore also clears its highlight, provided the box passes the check
    ''' below. The sender argument is not used; the handler names its own field. A handler copied
    ''' for another box needs both its Handles clause and its body renamed, or it will recolor the
    ''' wrong box.
    ''' </summary>
    Private Sub TextBox1A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1A.TextChanged
        ' CanSelect is False while the box is disabled or hidden, or while any parent up to the
        ' form is. That includes the time before the form is first shown. Text set during form
        ' setup, or while a container is hidden, therefore leaves BackColor as it was. A ReadOnly
        ' box still reports CanSelect True, so it is reset like an editable one.
        If Me.TextBox1A.CanSelect = True Then
            ' This is a fixed white, not the system window color, so the box stays white under a
            ' high-contrast or custom color scheme. Changing BackColor does not raise TextChanged,
            ' so this assignment cannot re-enter the handler. A box that failed the check keeps
            ' its color until a later text change happens while it is selectable.
            Me.TextBox1A.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' This applies the same rule as TextBox1A_TextChanged to its own box. Every handler from here
    ''' on differs only in the field it names, and none of them reads the sender argument.
    ''' </summary>
    Private Sub TextBox2A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2A.TextChanged
        ' CanSelect looks only at the box's selectable style and at Enabled and Visible up the
        ' parent chain. It does not depend on focus or on TabStop, so a box that has TabStop set
        ' to False is still reset when its text changes.
        If Me.TextBox2A.CanSelect = True Then
            ' The handler runs synchronously inside the Text setter, before the writing code
            ' continues. If code sets a highlight color and then writes Text into a selectable
            ' box, the box ends up white. If it writes Text first and then sets the color, the
            ' highlight stays.
            Me.TextBox2A.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' A Handles clause only compiles against a field declared WithEvents. If the field is later
    ''' assigned a new TextBox, the subscription moves to the new instance. If the field is set to
    ''' Nothing, this handler stops running for any box.
    ''' </summary>
    Private Sub TextBox3A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3A.TextChanged
        ' Comparing the Boolean with True gives the same result as testing CanSelect directly. The
        ' explicit comparison changes nothing about which case is taken.
        If Me.TextBox3A.CanSelect = True Then
            ' For a ReadOnly box, the default background is the system control color. Once this
            ' line runs, the ReadOnly box is drawn white instead, so a read-only box visibly
            ' changes after its first text change while selectable.
            Me.TextBox3A.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Clear() and a user deleting every character both raise TextChanged, so an empty box also
    ''' turns white. The reset never depends on whether the box ends up empty.
    ''' </summary>
    Private Sub TextBox4A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4A.TextChanged
        ' A box on an unselected TabPage of a TabControl sits inside a hidden container, so code
        ' that writes into it keeps its current color. Selecting that tab later does not raise
        ' TextChanged, so the color is still not reset at that point.
        If Me.TextBox4A.CanSelect = True Then
            ' Assigning BackColor repaints the box and raises BackColorChanged. Any handler
            ' attached to that event elsewhere therefore runs from inside this TextChanged
            ' handler.
            Me.TextBox4A.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Every keystroke that changes the text runs this handler once. A paste, a cut or an undo each
    ''' replace the text in one step and run it once. A keystroke refused because MaxLength is
    ''' reached changes nothing and does not run it.
    ''' </summary>
    Private Sub TextBox6A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6A.TextChanged
        ' The handler never reads or parses the new text. Any content, including text that later
        ' fails to convert to a number, turns a selectable box white. The white color therefore
        ' records only that the text changed, not that it is valid.
        If Me.TextBox6A.CanSelect = True Then
            ' Color.White is a named known color. A check such as BackColor = Color.FromArgb(255,
            ' 255, 255) is False even after this line has run, because Color equality also
            ' compares the known-color identity. Comparing ToArgb() values avoids that difference.
            Me.TextBox6A.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Setting Enabled back to True does not raise TextChanged. A box that was written to while
    ''' disabled keeps its earlier color after it is enabled again, until its text next changes.
    ''' </summary>
    Private Sub TextBox7A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7A.TextChanged
        ' The check reads the box's state at the moment of each change. The same box can be reset
        ' by one write and skipped by the next, for example when its container is hidden between
        ' the two writes.
        If Me.TextBox7A.CanSelect = True Then
            Me.TextBox7A.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Each handler touches only its own box and no shared field. Code that writes many boxes in a
    ''' row raises one handler per box, in the order the texts are written, and the order among the
    ''' handlers does not affect the result.
    ''' </summary>
    Private Sub TextBox8A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8A.TextChanged
        If Me.TextBox8A.CanSelect = True Then
            Me.TextBox8A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox9A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9A.TextChanged
        ' Only BackColor is reset. ForeColor, font and any other property that other code changes
        ' to mark a box stay as they were after the text changes.
        If Me.TextBox9A.CanSelect = True Then
            Me.TextBox9A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox10A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10A.TextChanged
        If Me.TextBox10A.CanSelect = True Then
            ' The e argument carries no data for TextChanged and is not read. The handler's
            ' behavior is fixed by the field it names alone.
            Me.TextBox10A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox11A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11A.TextChanged
        If Me.TextBox11A.CanSelect = True Then
            Me.TextBox11A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox12A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12A.TextChanged
        ' Moving focus into or out of a box does not raise TextChanged. Clicking through the boxes
        ' or tabbing across them never changes their colors, so only an actual text change clears
        ' a highlight.
        If Me.TextBox12A.CanSelect = True Then
            Me.TextBox12A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox13A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13A.TextChanged
        If Me.TextBox13A.CanSelect = True Then
            Me.TextBox13A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox14A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14A.TextChanged
        ' Because White is written explicitly, a box given a different BackColor in the designer
        ' loses that color the first time its text changes while it is selectable. Afterwards it
        ' stays white until other code sets a color again.
        If Me.TextBox14A.CanSelect = True Then
            Me.TextBox14A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox15A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15A.TextChanged
        If Me.TextBox15A.CanSelect = True Then
            Me.TextBox15A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox16A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16A.TextChanged
        If Me.TextBox16A.CanSelect = True Then
            Me.TextBox16A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox17A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17A.TextChanged
        ' Data binding that pushes a value into Text goes through the same setter, so a bound box
        ' is reset on each pushed change as well, subject to the same selectability check.
        If Me.TextBox17A.CanSelect = True Then
            Me.TextBox17A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox18A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18A.TextChanged
        If Me.TextBox18A.CanSelect = True Then
            Me.TextBox18A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox19A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19A.TextChanged
        If Me.TextBox19A.CanSelect = True Then
            Me.TextBox19A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox21A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21A.TextChanged
        If Me.TextBox21A.CanSelect = True Then
            Me.TextBox21A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox22A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22A.TextChanged
        ' A form hidden with Hide() counts as not visible, so CanSelect is False for every box on
        ' it. Text written while the form is hidden leaves all of its boxes at their current
        ' colors.
        If Me.TextBox22A.CanSelect = True Then
            Me.TextBox22A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox23A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23A.TextChanged
        If Me.TextBox23A.CanSelect = True Then
            Me.TextBox23A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox24A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24A.TextChanged
        If Me.TextBox24A.CanSelect = True Then
            Me.TextBox24A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox25A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25A.TextChanged
        If Me.TextBox25A.CanSelect = True Then
            Me.TextBox25A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox26A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26A.TextChanged
        If Me.TextBox26A.CanSelect = True Then
            Me.TextBox26A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox27A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27A.TextChanged
        If Me.TextBox27A.CanSelect = True Then
            Me.TextBox27A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox28A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28A.TextChanged
        ' The BackColor value is stored on this form instance's control. A new instance of the
        ' form starts again from the designer colors, whatever this handler did on an earlier
        ' instance.
        If Me.TextBox28A.CanSelect = True Then
            Me.TextBox28A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox29A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29A.TextChanged
        If Me.TextBox29A.CanSelect = True Then
            Me.TextBox29A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox30A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30A.TextChanged
        If Me.TextBox30A.CanSelect = True Then
            Me.TextBox30A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox31A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31A.TextChanged
        If Me.TextBox31A.CanSelect = True Then
            Me.TextBox31A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox32A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32A.TextChanged
        If Me.TextBox32A.CanSelect = True Then
            Me.TextBox32A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox33A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33A.TextChanged
        If Me.TextBox33A.CanSelect = True Then
            Me.TextBox33A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox34A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34A.TextChanged
        If Me.TextBox34A.CanSelect = True Then
            Me.TextBox34A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox36A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36A.TextChanged
        ' Reading CanSelect walks up the parent chain each time it is evaluated. A box nested in
        ' several panels or group boxes is skipped if any one of them is disabled or hidden, not
        ' only its direct parent.
        If Me.TextBox36A.CanSelect = True Then
            Me.TextBox36A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox37A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37A.TextChanged
        If Me.TextBox37A.CanSelect = True Then
            Me.TextBox37A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox38A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox38A.TextChanged
        If Me.TextBox38A.CanSelect = True Then
            Me.TextBox38A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox39A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39A.TextChanged
        If Me.TextBox39A.CanSelect = True Then
            Me.TextBox39A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox40A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40A.TextChanged
        If Me.TextBox40A.CanSelect = True Then
            Me.TextBox40A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox41A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41A.TextChanged
        If Me.TextBox41A.CanSelect = True Then
            Me.TextBox41A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox42A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42A.TextChanged
        If Me.TextBox42A.CanSelect = True Then
            Me.TextBox42A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox43A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43A.TextChanged
        If Me.TextBox43A.CanSelect = True Then
            Me.TextBox43A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox44A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44A.TextChanged
        If Me.TextBox44A.CanSelect = True Then
            Me.TextBox44A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox45A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45A.TextChanged
        If Me.TextBox45A.CanSelect = True Then
            Me.TextBox45A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox46A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46A.TextChanged
        If Me.TextBox46A.CanSelect = True Then
            Me.TextBox46A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox47A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47A.TextChanged
        ' Writing into Text from this handler would raise TextChanged again for the same box. The
        ' handler only sets BackColor, so each text change runs it once.
        If Me.TextBox47A.CanSelect = True Then
            Me.TextBox47A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox48A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48A.TextChanged
        If Me.TextBox48A.CanSelect = True Then
            Me.TextBox48A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox49A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49A.TextChanged
        If Me.TextBox49A.CanSelect = True Then
            Me.TextBox49A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox51A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51A.TextChanged
        If Me.TextBox51A.CanSelect = True Then
            Me.TextBox51A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox52A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52A.TextChanged
        If Me.TextBox52A.CanSelect = True Then
            Me.TextBox52A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox53A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53A.TextChanged
        If Me.TextBox53A.CanSelect = True Then
            Me.TextBox53A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox54A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54A.TextChanged
        If Me.TextBox54A.CanSelect = True Then
            Me.TextBox54A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox55A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55A.TextChanged
        If Me.TextBox55A.CanSelect = True Then
            Me.TextBox55A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox56A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56A.TextChanged
        If Me.TextBox56A.CanSelect = True Then
            Me.TextBox56A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox57A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57A.TextChanged
        If Me.TextBox57A.CanSelect = True Then
            Me.TextBox57A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox58A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58A.TextChanged
        If Me.TextBox58A.CanSelect = True Then
            Me.TextBox58A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox59A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59A.TextChanged
        If Me.TextBox59A.CanSelect = True Then
            Me.TextBox59A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox60A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox60A.TextChanged
        ' This handler only runs when the box's text actually changes. A box whose content is
        ' never edited or written keeps its current color indefinitely, whatever color other code
        ' gives it.
        If Me.TextBox60A.CanSelect = True Then
            Me.TextBox60A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox61A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61A.TextChanged
        If Me.TextBox61A.CanSelect = True Then
            Me.TextBox61A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox62A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox62A.TextChanged
        If Me.TextBox62A.CanSelect = True Then
            Me.TextBox62A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox63A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63A.TextChanged
        If Me.TextBox63A.CanSelect = True Then
            Me.TextBox63A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox64A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox64A.TextChanged
        If Me.TextBox64A.CanSelect = True Then
            Me.TextBox64A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox66A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox66A.TextChanged
        If Me.TextBox66A.CanSelect = True Then
            Me.TextBox66A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox67A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox67A.TextChanged
        If Me.TextBox67A.CanSelect = True Then
            Me.TextBox67A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox68A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox68A.TextChanged
        If Me.TextBox68A.CanSelect = True Then
            Me.TextBox68A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox69A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox69A.TextChanged
        If Me.TextBox69A.CanSelect = True Then
            Me.TextBox69A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox70A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox70A.TextChanged
        If Me.TextBox70A.CanSelect = True Then
            Me.TextBox70A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox71A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox71A.TextChanged
        If Me.TextBox71A.CanSelect = True Then
            Me.TextBox71A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox72A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox72A.TextChanged
        ' The handler is Private and wired only through its Handles clause, so it runs only when
        ' this box raises TextChanged. No other method of the form calls it directly.
        If Me.TextBox72A.CanSelect = True Then
            Me.TextBox72A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox73A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox73A.TextChanged
        If Me.TextBox73A.CanSelect = True Then
            Me.TextBox73A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox74A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox74A.TextChanged
        If Me.TextBox74A.CanSelect = True Then
            Me.TextBox74A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox75A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox75A.TextChanged
        If Me.TextBox75A.CanSelect = True Then
            Me.TextBox75A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox76A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox76A.TextChanged
        If Me.TextBox76A.CanSelect = True Then
            Me.TextBox76A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox77A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox77A.TextChanged
        If Me.TextBox77A.CanSelect = True Then
            Me.TextBox77A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox78A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox78A.TextChanged
        If Me.TextBox78A.CanSelect = True Then
            Me.TextBox78A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox79A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox79A.TextChanged
        If Me.TextBox79A.CanSelect = True Then
            Me.TextBox79A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox81A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox81A.TextChanged
        If Me.TextBox81A.CanSelect = True Then
            Me.TextBox81A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox82A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox82A.TextChanged
        If Me.TextBox82A.CanSelect = True Then
            Me.TextBox82A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox83A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox83A.TextChanged
        If Me.TextBox83A.CanSelect = True Then
            Me.TextBox83A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox84A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox84A.TextChanged
        If Me.TextBox84A.CanSelect = True Then
            Me.TextBox84A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox85A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox85A.TextChanged
        If Me.TextBox85A.CanSelect = True Then
            Me.TextBox85A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox86A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox86A.TextChanged
        ' Setting ReadOnly back to False, or toggling Visible, raises no TextChanged. The color
        ' chosen for this box at its last selectable text change therefore stays across those
        ' changes.
        If Me.TextBox86A.CanSelect = True Then
            Me.TextBox86A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox87A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox87A.TextChanged
        If Me.TextBox87A.CanSelect = True Then
            Me.TextBox87A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox88A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox88A.TextChanged
        If Me.TextBox88A.CanSelect = True Then
            Me.TextBox88A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox89A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox89A.TextChanged
        If Me.TextBox89A.CanSelect = True Then
            Me.TextBox89A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox90A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox90A.TextChanged
        If Me.TextBox90A.CanSelect = True Then
            Me.TextBox90A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox91A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox91A.TextChanged
        If Me.TextBox91A.CanSelect = True Then
            Me.TextBox91A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox92A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox92A.TextChanged
        If Me.TextBox92A.CanSelect = True Then
            Me.TextBox92A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox93A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox93A.TextChanged
        If Me.TextBox93A.CanSelect = True Then
            Me.TextBox93A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox94A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox94A.TextChanged
        If Me.TextBox94A.CanSelect = True Then
            Me.TextBox94A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox95A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox95A.TextChanged
        If Me.TextBox95A.CanSelect = True Then
            Me.TextBox95A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox96A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox96A.TextChanged
        ' A multiline box behaves the same way: typing a line break is a text change and runs the
        ' handler once, like any other character.
        If Me.TextBox96A.CanSelect = True Then
            Me.TextBox96A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox97A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox97A.TextChanged
        If Me.TextBox97A.CanSelect = True Then
            Me.TextBox97A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox98A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox98A.TextChanged
        If Me.TextBox98A.CanSelect = True Then
            Me.TextBox98A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox99A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox99A.TextChanged
        If Me.TextBox99A.CanSelect = True Then
            Me.TextBox99A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox100A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox100A.TextChanged
        If Me.TextBox100A.CanSelect = True Then
            Me.TextBox100A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox101A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox101A.TextChanged
        If Me.TextBox101A.CanSelect = True Then
            Me.TextBox101A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox102A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox102A.TextChanged
        ' Code that assigns Text the same way to many boxes gets white only on those that are
        ' selectable at that moment. The others keep whatever color they had before the write.
        If Me.TextBox102A.CanSelect = True Then
            Me.TextBox102A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox103A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox103A.TextChanged
        If Me.TextBox103A.CanSelect = True Then
            Me.TextBox103A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox104A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox104A.TextChanged
        If Me.TextBox104A.CanSelect = True Then
            Me.TextBox104A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox105A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox105A.TextChanged
        If Me.TextBox105A.CanSelect = True Then
            Me.TextBox105A.BackColor = Color.White
        End If
    End Sub

    Private Sub TextBox106A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox106A.TextChanged
        ' The handler for this box follows the same rule as every other handler here. A box whose
        ' field lacks such a handler is never reset by a text change, whatever its state.
        If Me.TextBox106A.CanSelect = True Then
            Me.TextBox106A.BackColor = Color.White
        End If
    End Sub

End Class
