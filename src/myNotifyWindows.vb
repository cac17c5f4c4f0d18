Public Class myNotifyWindows

    'private attributes
    Private _nMyNotifyWindowsForm As Form
    Private _nWidth As Integer = 220
    Private _nHeight As Integer = 70
    Private _nMarginS As Integer = 0
    Private _nMyBorderStyle As FormBorderStyle = FormBorderStyle.None
    Private _nCompteurNotify As Timer
    Private _nShowDelay As Integer = 2000
    Private _nNotifyText As Label
    Private _nIconDesc As System.Drawing.Image
    Private _nPBwith As Integer = 50
    Private _nPBheight As Integer = 50
    Private _nMySplitContainer As SplitContainer
    Private _nTitle As String = "Title"
    Private _nPseudo As String
    Private _nText As String = "Your Text Here"
    Private _nImage As Label
    Private _nShowIcon As Boolean = True
    Private _nIcon As Icon = SystemIcons.Information
    Private _nShowMeOnClic As Boolean = True

    'public properties

    'Form width
    Public Property Width() As Integer
        Get
            Return _nWidth
        End Get
        Set(ByVal value As Integer)
            _nWidth = value
        End Set
    End Property

    'Form height
    Public Property Height() As Integer
        Get
            Return _nHeight
        End Get
        Set(ByVal value As Integer)
            _nHeight = value
        End Set
    End Property

    'Distance between the notify popup each others.
    Public Property MarginS() As Integer
        Get
            Return _nMarginS
        End Get
        Set(ByVal value As Integer)
            _nMarginS = value
        End Set
    End Property

    'Show delay of this notify popup.
    Public Property showDelay() As Integer
        Get
            Return _nShowDelay
        End Get
        Set(ByVal value As Integer)
            _nShowDelay = value
        End Set
    End Property

    'Title of this notify popup.
    Public Property Title() As String
        Get
            Return _nTitle
        End Get
        Set(ByVal value As String)
            _nTitle = value
        End Set
    End Property
    'Pseudo of this notify popup.
    Public Property Pseudo() As String
        Get
            Return _nPseudo
        End Get
        Set(ByVal value As String)
            _nPseudo = value
        End Set
    End Property

    'Text of this notify popup.
    Public Property Text() As String
        Get
            Return _nText
        End Get
        Set(ByVal value As String)
            _nText = value
        End Set
    End Property

    'Label holding the image of this popup
    Public Property Image As Label
        Get
            Return _nImage
        End Get
        Set(ByVal value As Label)
            _nImage = value
        End Set
    End Property
    Public Property IconDesc() As System.Drawing.Image
        Get
            Return _nIconDesc
        End Get
        Set(ByVal value As System.Drawing.Image)
            _nIconDesc = value
        End Set
    End Property

    'Icon to use for this notify popup
    Public Property Icon() As Icon
        Get
            Return _nIcon
        End Get
        Set(ByVal value As Icon)
            _nIcon = value
        End Set
    End Property


    'Show the icon and Control Box or not. This property is not functionnal for
    'myNotifyBorderStyle = Sizable
    'because having a borderstyle Sizeable make the Icon and ControlBox properties non editable in Visual Studio
    Public Property showIcon() As Boolean
        Get
            Return _nShowIcon
        End Get
        Set(ByVal value As Boolean)
            _nShowIcon = value
        End Set
    End Property

    'Border style of the popup, none by default; with a border the popup shows its title and icon
    Public Property borderStyle() As FormBorderStyle
        Get
            Return _nMyBorderStyle
        End Get
        Set(ByVal value As FormBorderStyle)
            _nMyBorderStyle = value
        End Set
    End Property

    'show me On click : when user clic on the popup he will be redirected to the first window (form)
    Public Property showMeOnClic() As Boolean
        Get
            Return _nShowMeOnClic
        End Get
        Set(ByVal value As Boolean)
            _nShowMeOnClic = value
        End Set
    End Property

    'Methods

    'call method will show the popup with all properties binded
    Public Sub Show()

        'create the form popup 
        _nMyNotifyWindowsForm = New Form
        ' Each Show replaces the stored form, labels and timer, so an instance only keeps
        ' track of its latest popup.
        _nMyNotifyWindowsForm.TopMost = True
        _nMyNotifyWindowsForm.Cursor = Cursors.Hand
        'create the notify text
        _nNotifyText = New Label
        _nNotifyText.ForeColor = System.Drawing.Color.White
        _nNotifyText.Font = New System.Drawing.Font(_nNotifyText.Font.FontFamily, 12, System.Drawing.FontStyle.Bold)
        _nNotifyText.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'create the Image to put in 
        _nImage = New Label
        'Body of the notify popup.
        _nMySplitContainer = New SplitContainer
        With _nMySplitContainer
            .Orientation = Orientation.Vertical
            .Parent = _nMyNotifyWindowsForm
            .Dock = DockStyle.Fill
            ' Panel1 is 89 pixels wide, enough for the 70 pixel image label placed 10 pixels
            ' in.
            .SplitterDistance = 89
            .SplitterWidth = 1
        End With
        With _nImage
            ' The image comes from IconDesc; whatever was assigned to the Image property
            ' before Show is replaced by a new label.
            .Image = Me._nIconDesc
            .Top = 10
            .Left = 10
            .Width = 70
            .Height = 57
            .Parent = _nMySplitContainer.Panel1
        End With
        With _nNotifyText
            .Text = Me._nText
            .Top = 9
            .Width = 180
            .Height = 60
            .TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            .Parent = _nMySplitContainer.Panel2
            .Visible = True
        End With

        'bind the popup's attribibutes
        With _nMyNotifyWindowsForm
            .StartPosition = FormStartPosition.Manual
            .Name = "myNotifyWindowsPop"
            .Text = _nTitle
            .Width = _nWidth
            .Height = _nHeight
            .MaximizeBox = False
            .MinimizeBox = False
            .ShowInTaskbar = False
            .ShowIcon = _nShowIcon
            .Icon = _nIcon
            .FormBorderStyle = _nMyBorderStyle
            ' Horizontal placement uses the full screen width, not the working area. Example:
            ' 1920 wide with Width 220 gives Left = 1920 - 220 - 5 = 1695.
            .Left = My.Computer.Screen.Bounds.Width - _nWidth - 5
            ' Stacks the new popup above the highest one already open, with a 5 pixel gap.
            ' Example: a working area 1040 high and popups 70 high give a first Top of 1040 -
            ' 70 - 5 = 965; with MarginS 0 the next gets 965 - 75 = 890.
            .Top = GetNotifyTop() - _nHeight - 5
            .Visible = True
            .BackColor = System.Drawing.Color.Black
        End With

        'To avoid this windows popup to get the focus
        _nMyNotifyWindowsForm.Activate()
        ' TopMost is only set while the popup is first shown, so it opens above other windows
        ' and can be covered afterwards.
        _nMyNotifyWindowsForm.TopMost = False

        'and dispose it after _nShowDelay ms
        _nCompteurNotify = New Timer
        ' The Windows Forms timer rejects an interval below 1, so showDelay must be at least 1
        ' ms.
        _nCompteurNotify.Interval = _nShowDelay
        _nCompteurNotify.Enabled = True
        _nCompteurNotify.Tag = _nMyNotifyWindowsForm
        _nMyNotifyWindowsForm.Tag = _nCompteurNotify

        ' The first Tick closes the popup, and Close disposes the timer, so it never fires
        ' twice.
        AddHandler _nCompteurNotify.Tick, AddressOf Close

        If Me._nShowMeOnClic = True Then
            'Add Eventhandler to all the controls of the popup

            ' Display first windows on click
            AddHandler _nMyNotifyWindowsForm.Click, AddressOf ShowMe
            AddHandler _nMySplitContainer.Panel1.Click, AddressOf ShowMe
            AddHandler _nMySplitContainer.Panel2.Click, AddressOf ShowMe
            AddHandler _nImage.Click, AddressOf ShowMe
            AddHandler _nNotifyText.Click, AddressOf ShowMe
        End If
    End Sub

    'Close and dispose the popup by disposing the timer.
    Private Sub Close(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim vForm As Form = If(TypeOf sender Is Timer, sender.Tag, sender.FindForm())
        ' The timer is disposed before the form so no further Tick reaches a disposed form.
        vForm.Tag.Dispose()
        vForm.Dispose()
    End Sub

    'Call the first Form in the application and Activate it
    Private Sub ShowMe(ByVal sender As Object, ByVal e As System.EventArgs)
        ' getFirstForm is late-bound and looked up again on each call; it returns whichever
        ' open form was opened earliest.
        getFirstForm.Show()
        getFirstForm.WindowState = FormWindowState.Normal
        getFirstForm.Activate()
        'once clicked we close this popup
        Me.Close(sender, e)
    End Sub

    'Return the position of the notify top
    Private Function GetNotifyTop()
        Dim vTop As Integer = My.Computer.Screen.WorkingArea.Height
        ' Only forms named "myNotifyWindowsPop" count, so this string must stay equal to the
        ' Name set in Show.
        For Each currentNotify As Form In My.Application.OpenForms()
            If currentNotify.Name = "myNotifyWindowsPop" Then
                If currentNotify.Top < vTop Then
                    vTop = currentNotify.Top
                End If
            End If
        Next

        'Consider margin if there is at least one myNotifyWindow
        If vTop <> My.Computer.Screen.WorkingArea.Height Then
            ' The margin is only subtracted once at least one popup is open, so the first
            ' popup sits right above the working area.
            vTop = vTop - Me._nMarginS
        End If

        Return vTop
    End Function

    'Return the number of current notify popup
    Private Function GetNotifyNumber()
        Dim vNumber As Integer = 0
        For Each currentNotify As Form In My.Application.OpenForms()
            Console.WriteLine(currentNotify.Name)
            If currentNotify.Name = "myNotifyWindowsPop" Then
                vNumber += 1
            End If
        Next
        Return vNumber
    End Function

    Private Function getFirstForm()
        ' Throws if no form is open. Once the first form closes, index 0 moves to the
        ' next-oldest open form.
        Return My.Application.OpenForms(0)
    End Function


End Class
