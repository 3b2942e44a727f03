' Defines the data and event types behind the animation dialog: the style and position
' enumerations, two EventArgs classes, and AnimationData, which holds one dialog's frames, texts,
' fonts, colors, sizes and positions. The Windows Forms designer finds the ShouldSerialize
' functions by name and writes a property into form code only when its function returns True. Each
' function therefore compares against the value the constructor assigns or, for the Custom
' members, against the empty point or size. FromSingleImage builds a frame set by slicing one
' horizontal strip into equal frames. RaiseCancelClicked lets event handlers veto a cancel through
' a shared CancelClickedEventArgs.
Imports System.ComponentModel
Partial Public Class ProcessAnimation
    ''' <summary>
    ''' Each value matches one of the preset AnimationData sets that ProcessAnimation builds in its
    ''' constructor and selects in its Style setter and Show overload.
    ''' </summary>
    Public Enum AnimationStyles
        TransferToServer
        SearchComputer
        DeleteFile
        PleaseWait
        GrantDatabaseAccess
        CreateDatabase
        SpinningGlobe
        SyncDatabase
    End Enum


    ''' <summary>
    ''' Cancel starts True, so a cancel goes ahead unless a handler sets it to False. Every handler
    ''' sees the same instance, so the last handler to write Cancel decides the outcome.
    ''' </summary>
    Public Class CancelClickedEventArgs
        Inherits EventArgs

        Public Sub New()
            _Cancel = True
        End Sub
        Private _Cancel As Boolean
        Public Property Cancel() As Boolean
            Get
                Return _Cancel
            End Get
            Set(ByVal value As Boolean)
                _Cancel = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries a flag that cannot change after construction; ProcessAnimation passes True when Show
    ''' starts a dialog and False when the worker completes.
    ''' </summary>
    Public Class AnimationVisibilityChangedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal visible As Boolean)
            _Visible = visible
        End Sub
        Private _Visible As Boolean
        Public ReadOnly Property Visible() As Boolean
            Get
                Return _Visible
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The AnimationData constructor uses four of these values as defaults: MiddleCenter for the
    ''' animation, UpperCenter for the header, LowerCenter for the message and LowerRight for the
    ''' cancel control.
    ''' </summary>
    Public Enum PositionConstants
        UpperLeft
        UpperCenter
        UpperRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        LowerLeft
        LowerCenter
        LowerRight
        Custom
    End Enum

    Partial Public Class AnimationData
        Implements IAnimationData

        ''' <summary>
        ''' Raised only through RaiseCancelClicked; ProcessAnimation attaches to it for the life of
        ''' each dialog and relays it through its own CancelClicked event.
        ''' </summary>
        Public Event CancelClicked(ByVal sender As Object, ByVal e As CancelClickedEventArgs)

        ''' <summary>
        ''' Starts every property at the value that its ShouldSerialize method or DefaultValue counts
        ''' as the default.
        ''' </summary>
        Public Sub New(ByVal name As String)
            _Name = name
            ' A SortedList orders frames by their integer key, so frames added out of order still
            ' enumerate from the lowest key up.
            _Images = New SortedList(Of Integer, Image)
            ' These starting values are the ones the ShouldSerialize functions below treat as
            ' default. Changing one here means changing its matching function too, or the designer
            ' will write the value into every form that uses the component.
            _DialogSize = New Size(128, 64)
            _AnimationPosition = PositionConstants.MiddleCenter
            _HeaderPosition = PositionConstants.UpperCenter
            _MessagePosition = PositionConstants.LowerCenter
            _CancelPosition = PositionConstants.LowerRight
            _HeaderTextColor = Color.Black
            _MessageTextColor = Color.Black
            _HeaderFont = New System.Drawing.Font("MS Sans Serif", 8.25, FontStyle.Bold, GraphicsUnit.Point)
            _MessageFont = New System.Drawing.Font("MS Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point)
            _Speed = 150
            _Header = "Header Text"
            _Message = "Message Text"
        End Sub


        <Description("Name of the Animation data set"), DefaultValue("AnimationData")> _
        Public Property Name() As String
            Get
                Return _Name
            End Get
            Set(ByVal value As String)
                _Name = value
            End Set
        End Property
        Private _Name As String


        ''' <summary>
        ''' Returns False for the constructor's 128 by 64; a size of 128 by 65 returns True and is
        ''' written by the designer.
        ''' </summary>
        Private Function ShouldSerializeDialogSize() As Boolean
            Return Not (_DialogSize.Width = 128 And _DialogSize.Height = 64)
        End Function

        Private Function ShouldSerializeAnimationPosition() As Boolean
            Return Not (_AnimationPosition = PositionConstants.MiddleCenter)
        End Function

        ''' <summary>
        ''' The Custom points and sizes are never set by the constructor, so they start at (0, 0)
        ''' and count as default there. A custom point set to (0, 0) on purpose is therefore not
        ''' written by the designer either.
        ''' </summary>
        Private Function ShouldSerializeCustomAnimationPosition() As Boolean
            Return Not (_CustomAnimationPosition.X = 0 And _CustomAnimationPosition.Y = 0)
        End Function
        Private Function ShouldSerializeHeaderPosition() As Boolean
            Return Not (_HeaderPosition = PositionConstants.UpperCenter)
        End Function
        Private Function ShouldSerializeCustomHeaderPosition() As Boolean
            Return Not (_CustomHeaderPosition.X = 0 And _CustomHeaderPosition.Y = 0)
        End Function
        Private Function ShouldSerializeCustomHeaderSize() As Boolean
            Return Not (_CustomHeaderSize.Width = 0 And _CustomHeaderSize.Height = 0)
        End Function
        Private Function ShouldSerializeMessagePosition() As Boolean
            Return Not (_MessagePosition = PositionConstants.LowerCenter)
        End Function
        Private Function ShouldSerializeCustomMessagePosition() As Boolean
            Return Not (_CustomMessagePosition.X = 0 And _CustomMessagePosition.Y = 0)
        End Function
        Private Function ShouldSerializeCustomMessageSize() As Boolean
            Return Not (_CustomMessageSize.Width = 0 And _CustomMessageSize.Height = 0)
        End Function
        Private Function ShouldSerializeCancelPosition() As Boolean
            Return Not (_CancelPosition = PositionConstants.LowerRight)
        End Function
        Private Function ShouldSerializeCustomCancelPosition() As Boolean
            Return Not (_CustomCancelPosition.X = 0 And _CustomCancelPosition.Y = 0)
        End Function

        ''' <summary>
        ''' Returns True when no handler is attached, because the arguments start with Cancel True;
        ''' a handler that sets Cancel to False makes it return False.
        ''' </summary>
        Friend Function RaiseCancelClicked() As Boolean
            Dim args As New CancelClickedEventArgs
            RaiseEvent CancelClicked(Me, args)
            Return args.Cancel
        End Function

        ''' <summary>
        ''' Not set in the constructor, so it starts False. Every preset in ProcessAnimation also
        ''' sets it False.
        ''' </summary>
        Public Property AllowCancel() As Boolean Implements IAnimationData.AllowCancel
            Get
                Return _AllowCancel
            End Get
            Set(ByVal value As Boolean)
                _AllowCancel = value
            End Set
        End Property
        Private _AllowCancel As Boolean

        Public Property AnimationPosition() As PositionConstants Implements IAnimationData.AnimationPosition
            Get
                Return _AnimationPosition
            End Get
            Set(ByVal value As PositionConstants)
                _AnimationPosition = value
            End Set
        End Property
        Private _AnimationPosition As PositionConstants


        Public Property CancelPosition() As PositionConstants Implements IAnimationData.CancelPosition
            Get
                Return _CancelPosition
            End Get
            Set(ByVal value As PositionConstants)
                _CancelPosition = value
            End Set
        End Property
        Private _CancelPosition As PositionConstants


        Public Property CustomAnimationPosition() As Point Implements IAnimationData.CustomAnimationPosition
            Get
                Return _CustomAnimationPosition
            End Get
            Set(ByVal value As Point)
                _CustomAnimationPosition = value
            End Set
        End Property
        Private _CustomAnimationPosition As Point

        Public Property CustomCancelPosition() As Point Implements IAnimationData.CustomCancelPosition
            Get
                Return _CustomCancelPosition
            End Get
            Set(ByVal value As Point)
                _CustomCancelPosition = value
            End Set
        End Property
        Private _CustomCancelPosition As Point

        Public Property CustomHeaderPosition() As Point Implements IAnimationData.CustomHeaderPosition
            Get
                Return _CustomHeaderPosition
            End Get
            Set(ByVal value As Point)
                _CustomHeaderPosition = value
            End Set
        End Property
        Private _CustomHeaderPosition As Point

        Public Property CustomHeaderSize() As Size Implements IAnimationData.CustomHeaderSize
            Get
                Return _CustomHeaderSize
            End Get
            Set(ByVal value As Size)
                _CustomHeaderSize = value
            End Set
        End Property
        Private _CustomHeaderSize As Size

        Public Property CustomMessagePosition() As Point Implements IAnimationData.CustomMessagePosition
            Get
                Return _CustomMessagePosition
            End Get
            Set(ByVal value As Point)
                _CustomMessagePosition = value
            End Set
        End Property
        Private _CustomMessagePosition As Point

        Public Property CustomMessageSize() As Size Implements IAnimationData.CustomMessageSize
            Get
                Return _CustomMessageSize
            End Get
            Set(ByVal value As Size)
                _CustomMessageSize = value
            End Set
        End Property
        Private _CustomMessageSize As Size

        Public Property DialogSize() As Size Implements IAnimationData.DialogSize
            Get
                Return _DialogSize
            End Get
            Set(ByVal value As Size)
                _DialogSize = value
            End Set
        End Property
        Private _DialogSize As Size

        Public Property Header() As String Implements IAnimationData.Header
            Get
                Return _Header
            End Get
            Set(ByVal value As String)
                _Header = value
            End Set
        End Property
        Private _Header As String

        Public Property HeaderPosition() As PositionConstants Implements IAnimationData.HeaderPosition
            Get
                Return _HeaderPosition
            End Get
            Set(ByVal value As PositionConstants)
                _HeaderPosition = value
            End Set
        End Property
        Private _HeaderPosition As PositionConstants

        ''' <summary>
        ''' The getter returns the live list, so Add calls made through it, as in FromSingleImage
        ''' and ProcessAnimation's constructor, change this set directly. The setter replaces the
        ''' whole list.
        ''' </summary>
        Public Property Images() As SortedList(Of Integer, Image) Implements IAnimationData.Images
            Get
                Return _Images
            End Get
            Set(ByVal value As SortedList(Of Integer, Image))
                _Images = value
            End Set
        End Property
        Private _Images As SortedList(Of Integer, Image)

        ''' <summary>
        ''' Starts at 0 because the constructor leaves it unset; the ProcessAnimation presets set it
        ''' to either 0 or 1000.
        ''' </summary>
        Public Property LastAnimationPauseInterval() As Integer Implements IAnimationData.LastAnimationPauseInterval
            Get
                Return _LastAnimationPauseInterval
            End Get
            Set(ByVal value As Integer)
                _LastAnimationPauseInterval = value
            End Set
        End Property
        Private _LastAnimationPauseInterval As Integer

        Public Property Message() As String Implements IAnimationData.Message
            Get
                Return _Message
            End Get
            Set(ByVal value As String)
                _Message = value
            End Set
        End Property
        Private _Message As String

        Public Property MessagePosition() As PositionConstants Implements IAnimationData.MessagePosition
            Get
                Return _MessagePosition
            End Get
            Set(ByVal value As PositionConstants)
                _MessagePosition = value
            End Set
        End Property
        Private _MessagePosition As PositionConstants

        ''' <summary>
        ''' Starts at 150 from the constructor but has neither a ShouldSerialize function nor a
        ''' DefaultValue, so the designer writes it whatever its value.
        ''' </summary>
        Public Property Speed() As Integer Implements IAnimationData.Speed
            Get
                Return _Speed
            End Get
            Set(ByVal value As Integer)
                _Speed = value
            End Set
        End Property
        Private _Speed As Integer

        Public Property HeaderTextColor() As System.Drawing.Color Implements IAnimationData.HeaderTextColor
            Get
                Return _HeaderTextColor
            End Get
            Set(ByVal value As System.Drawing.Color)
                _HeaderTextColor = value
            End Set
        End Property
        Public Function ShouldSerializeHeaderTextColor() As Boolean
            ' Color.Equals also compares whether a color is named. Color.FromArgb(255, 0, 0, 0)
            ' has the same channels as Color.Black but still counts as changed here.
            Return Not (_HeaderTextColor.Equals(Color.Black))
        End Function
        Private _HeaderTextColor As System.Drawing.Color
        Public Property HeaderFont() As System.Drawing.Font Implements IAnimationData.HeaderFont
            Get
                Return _HeaderFont
            End Get
            Set(ByVal value As System.Drawing.Font)
                _HeaderFont = value
            End Set
        End Property
        Private _HeaderFont As System.Drawing.Font
        Public Function ShouldSerializeHeaderFont() As Boolean
            ' A new Font is built for each check and compared with Font.Equals on family, size,
            ' style and unit; a 9-point bold header font returns True.
            Return Not (_HeaderFont.Equals(New System.Drawing.Font("MS Sans Serif", 8.25, FontStyle.Bold, GraphicsUnit.Point)))
        End Function

        Public Property MessageTextColor() As System.Drawing.Color Implements IAnimationData.MessageTextColor
            Get
                Return _MessageTextColor
            End Get
            Set(ByVal value As System.Drawing.Color)
                _MessageTextColor = value
            End Set
        End Property
        Public Function ShouldSerializeMessageTextColor() As Boolean
            Return Not (_MessageTextColor.Equals(Color.Black))
        End Function
        Private _MessageTextColor As System.Drawing.Color

        Public Property MessageFont() As System.Drawing.Font Implements IAnimationData.MessageFont
            Get
                Return _MessageFont
            End Get
            Set(ByVal value As System.Drawing.Font)
                _MessageFont = value
            End Set
        End Property

        Private _MessageFont As System.Drawing.Font
        Public Function ShouldSerializeMessageFont() As Boolean
            Return Not (_MessageFont.Equals(New System.Drawing.Font("MS Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point)))
        End Function

        ''' <summary>
        ''' Splits a strip of frameCount equal-width frames laid side by side into separate 32-bit
        ''' ARGB bitmaps keyed 1 to frameCount. A Nothing image returns a set with no frames and
        ''' every other property at its default.
        ''' </summary>
        Public Shared Function FromSingleImage(ByVal name As String, ByVal image As Image, ByVal frameCount As Integer, ByVal transparentColor As Color) As AnimationData
            Dim AnimData As New AnimationData(name)
            If Not IsNothing(image) Then
                ' The Double quotient is rounded by CInt. A 100-pixel strip with frameCount 3
                ' gives 33-pixel frames starting at x = 0, 33 and 66, leaving the last column
                ' unused. A frameCount of 0 gives Infinity, and CInt throws OverflowException. A
                ' negative count gives a negative width, and the loop below does not run.
                Dim subImageWidth As Integer = CInt(image.Width / frameCount)
                Dim subImageHeight As Integer = image.Height

                For index As Integer = 1 To frameCount
                    ' Pixels are copied into a new bitmap, so the frames do not depend on the
                    ' source image after this call.
                    Dim bmpImage As New Bitmap(subImageWidth, subImageHeight, Imaging.PixelFormat.Format32bppArgb)
                    Dim g As Graphics = Graphics.FromImage(bmpImage)
                    ' The source rectangle picks out the slice for this index and draws it at (0,
                    ' 0) of the new bitmap. For index 2 with 33-pixel frames, the slice covers x =
                    ' 33 to 65.
                    g.DrawImage(image, 0, 0, New Rectangle((index - 1) * subImageWidth, 0, subImageWidth, subImageHeight), GraphicsUnit.Pixel)
                    g.Dispose()
                    ' Pixels exactly equal to transparentColor become fully transparent, which the
                    ' 32-bit ARGB format can store.
                    bmpImage.MakeTransparent(transparentColor)
                    ' Keys start at 1, the same numbering that ProcessAnimation's resource-based
                    ' presets use.
                    AnimData.Images.Add(index, bmpImage)
                Next
            End If
            Return AnimData
        End Function
    End Class
End Class
