''' <summary>
''' Holds the expected hints and options texts with LF line ends. It checks two resource classes,
''' TestShapeControl.Resources and My.Resources.Resources. Each must return non-null sample bitmaps
''' and both texts exactly. Form1Tests reuses the constants for its own checks.
''' </summary>
Public Class ResourcesTests

    ''' <summary>
    ''' The constants use vbLf only, and every comparison strips vbCr from the resource first, so
    ''' CRLF and LF resources both pass.
    ''' </summary>
    Friend Const HintsText As String = "Hints" & vbLf & "-----" & vbLf &
        "Shift-Click to toggle between shapes" & vbLf &
        "Ctrl-Click to cycle image mask completely (if outlined/flood/selected)" & vbLf &
        "Double-Click to escape back to base shape" & vbLf &
        "Drag to move" & vbLf &
        "Right-Click context menu on selected shapes."

    ''' <summary>
    ''' The line starting with a space continues the AutoMask sentence, and that space is part of
    ''' the expected text.
    ''' </summary>
    Friend Const OptionsText As String = "Options" & vbLf & "-------" & vbLf &
        "Enable AutoSize option to grow base shape as control grows." & vbLf &
        "Enable ShowBorder option to have control draw a border around shape." & vbLf &
        "Enable HighlightBorder to have the control border highlight on rollover." & vbLf &
        "Enable AutoMask to have the control look at transparent color for auto" & vbLf &
        " masking, useful for shape designer." & vbLf &
        "Enable Invert option to have mask pass the non-masked areas." & vbLf &
        "Enable UseImageColor to reproduce color from bitmap mask." & vbLf &
        "Enable Normalize for the mask to be recentered, centered the bitmap or to the control."

    <Fact>
    Public Sub ProgramResourcesGiveImagesAndTexts()
        ' Checks four of the bitmaps Form1 uses, not all of them.
        For Each image As Bitmap In {Global.TestShapeControl.Resources.Eye_2_512,
                Global.TestShapeControl.Resources.SIT_Redhill_Close_3_room_63sqm,
                Global.TestShapeControl.Resources.photo3, Global.TestShapeControl.Resources.star}
            Assert.NotNull(image)
        Next
        ' Equal needs an exact match after CR removal, so any change to the resource wording must
        ' be copied into HintsText.
        Assert.Equal(HintsText, Global.TestShapeControl.Resources.Hints.Replace(vbCr, ""))
        Assert.Equal(OptionsText, Global.TestShapeControl.Resources.Options.Replace(vbCr, ""))
    End Sub

    <Fact>
    Public Sub AppResourcesGiveImagesAndTexts()
        ' This class names the same images differently, for example Eye and
        ' SITRedhillClose3room63sqm.
        For Each image As Bitmap In {Global.My.Resources.Resources.Eye,
                Global.My.Resources.Resources.SITRedhillClose3room63sqm,
                Global.My.Resources.Resources.photo0, Global.My.Resources.Resources.butterfly}
            Assert.NotNull(image)
        Next
        ' Both resource classes must give the same hints and options texts.
        Assert.Equal(HintsText, Global.My.Resources.Resources.Hints.Replace(vbCr, ""))
        Assert.Equal(OptionsText, Global.My.Resources.Resources.Options.Replace(vbCr, ""))
    End Sub
End Class
