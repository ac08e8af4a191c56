''' <summary>
''' Drives the KeyFrame panel through its KeyButton children, found by name. It checks that a click
''' makes KeyFrame raise KeyPressed only while RollOverSensitive is False, and that the mouse
''' entering a key raises RollOver only once it is True. Each handler records frame.Symbol when its
''' event fires, so each list shows what a key types: the Mai Han-Akat key types "ั" alone, though
''' it shows "คั".
''' </summary>
Public Class KeyFrameTests

    <Fact>
    Public Sub ClickOrHoverTypesTheKeyByMode()
        Using host As New Form, frame As New Global.KeyFrame.KeyFrame
            host.Controls.Add(frame)
            host.Show()
            Dim pressed As New List(Of String), rolledOver As New List(Of String)
            AddHandler frame.KeyPressed, Sub() pressed.Add(frame.Symbol)
            AddHandler frame.RollOver, Sub() rolledOver.Add(frame.Symbol)
            Dim ko As Button = CType(frame.Controls("KeyButton1"), Button)
            ' Mai Han-Akat, a mark above its consonant: the key shows "คั" and types "ั" alone.
            Dim maiHanAkat As Button = CType(frame.Controls("KeyButton46"), Button)

            ko.PerformClick()
            maiHanAkat.PerformClick()
            UiTest.Raise(ko, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal({"ก", "ั"}, pressed)
            Assert.Empty(rolledOver)

            frame.RollOverSensitive = True
            ko.PerformClick()
            UiTest.Raise(maiHanAkat, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal({"ก", "ั"}, pressed)
            Assert.Equal({"ั"}, rolledOver)
        End Using
    End Sub
End Class
