Imports System.Drawing
Imports System.ComponentModel

''' <summary>
''' IAnimationData: Defines requirements for animation data storage
''' </summary>
Public Interface IAnimationData
    ''' <summary>
    ''' Images for the set
    ''' </summary>
    <Description("Images for the set")> _
    Property Images() As SortedList(Of Integer, Image)

    ''' <summary>
    ''' Size of the dialog
    ''' </summary>
    <Description("Size of the dialog")> _
    Property DialogSize() As Size

    ''' <summary>
    ''' Speed of the animation (lower=faster)
    ''' </summary>
    <Description("Speed of the animation (lower=faster)"), _
     DefaultValue(150)> _
    Property Speed() As Integer


    ''' <summary>
    ''' Position of the animation
    ''' </summary>
    <Description("Position of the animation")> _
    Property AnimationPosition() As CMAnimation.ProcessAnimation.PositionConstants

    ''' <summary>
    ''' Custom position of the animation
    ''' </summary>
    <Description("Custom position of the animation")> _
    Property CustomAnimationPosition() As Point

    ''' <summary>
    ''' Position of the header text
    ''' </summary>
    <Description("Position of the header text")> _
    Property HeaderPosition() As CMAnimation.ProcessAnimation.PositionConstants

    ''' <summary>
    ''' Custom position of the header text
    ''' </summary>
    <Description("Custom position of the header text")> _
    Property CustomHeaderPosition() As Point

    ''' <summary>
    ''' Custom size of the header text
    ''' </summary>
    <Description("Custom size of the header text")> _
    Property CustomHeaderSize() As Size

    ''' <summary>
    ''' Position of the message text
    ''' </summary>
    <Description("Position of the message text")> _
Property MessagePosition() As CMAnimation.ProcessAnimation.PositionConstants

    ''' <summary>
    ''' Custom position of the message text
    ''' </summary>
    <Description("Custom position of the message text")> _
    Property CustomMessagePosition() As Point

    ''' <summary>
    ''' Custom size of the message text
    ''' </summary>
    <Description("Custom size of the message text")> _
    Property CustomMessageSize() As Size

    ''' <summary>
    ''' Header text
    ''' </summary>
    <Description("Header text"), _
    DefaultValue("Header Text")> _
    Property Header() As String

    ''' <summary>
    ''' Message text
    ''' </summary>
    <Description("Message text"), _
    DefaultValue("Message Text")> _
    Property Message() As String

    ''' <summary>
    ''' Sets the pause interval for the last image in the set
    ''' </summary>
    <Description("Sets the pause interval for the last image in the set"), _
    DefaultValue(0)> _
    Property LastAnimationPauseInterval() As Integer


#Region "Cancelable interface"
    ''' <summary>
    ''' Allows cancellation of the dialog by the user
    ''' </summary>
    <Description("Allows cancellation of the dialog by the user"), _
    DefaultValue(False)> _
    Property AllowCancel() As Boolean

    ''' <summary>
    ''' Position of the cancel link
    ''' </summary>
    <Description("Position of the cancel link")> _
    Property CancelPosition() As CMAnimation.ProcessAnimation.PositionConstants

    ''' <summary>
    ''' Custom position of the cancel link
    ''' </summary>
    <Description("Custom position of the cancel link")> _
    Property CustomCancelPosition() As Point
#End Region

    ''' <summary>
    ''' Header text color
    ''' </summary>
    <Description("Header text color")> _
    Property HeaderTextColor() As Color

    ''' <summary>
    ''' Header font
    ''' </summary>
    <Description("Header font")> _
    Property HeaderFont() As Font

    ''' <summary>
    ''' Message text color
    ''' </summary>
    <Description("Message text color")> _
    Property MessageTextColor() As Color

    ''' <summary>
    ''' Message font
    ''' </summary>
    <Description("Message font")> _
    Property MessageFont() As Font

End Interface
