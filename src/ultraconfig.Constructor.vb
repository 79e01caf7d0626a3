Partial Public Class ultraconfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The constructor reads every setting into the form's fields first and then fills the lists,
    ''' so that the fill calls can use those values.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' config.ini holds one value a line, in the order SaveConfig writes them.
        Dim FilePath As String = System.Windows.Forms.Application.StartupPath & "\cfg\config.ini"
        ' FileMode.Open throws if config.ini is missing, so the form is not built at all.
        ' FileShare.Read lets other readers open the file at the same time.
        Dim filestream3 As New System.IO.FileStream(FilePath, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read)
        Dim sr3 As New System.IO.StreamReader(filestream3)
        ResW = sr3.ReadLine '1
        ResH = sr3.ReadLine '2
        MamePath = sr3.ReadLine '3
        MameExe = sr3.ReadLine '4
        MarqueePath = sr3.ReadLine '5
        SnapPath = sr3.ReadLine '6
        TitlePath = sr3.ReadLine '7
        FlyerPath = sr3.ReadLine '8
        CabPath = sr3.ReadLine '9
        CPanelPath = sr3.ReadLine '10
        VidPath = sr3.ReadLine '11
        MP3Path = sr3.ReadLine '12
        ChooseFont = sr3.ReadLine '13
        Fontsize = sr3.ReadLine '14
        FontR = sr3.ReadLine '15
        FontG = sr3.ReadLine '16
        FontB = sr3.ReadLine '17
        MBC = sr3.ReadLine '18
        MR = sr3.ReadLine '19
        MG = sr3.ReadLine '20
        MB = sr3.ReadLine '21
        CLP = sr3.ReadLine '22
        AOT = sr3.ReadLine '23
        StartMeUp = sr3.ReadLine '24
        Clones = sr3.ReadLine '25
        AllowAddFav = sr3.ReadLine '26
        AllowRemFav = sr3.ReadLine '27
        Other = sr3.ReadLine '28
        ShutDown = sr3.ReadLine '29
        C2in = sr3.ReadLine '30
        C3in = sr3.ReadLine '31
        C4in = sr3.ReadLine '32
        C5in = sr3.ReadLine '33
        C6in = sr3.ReadLine '34
        C7in = sr3.ReadLine '35
        C8in = sr3.ReadLine '36
        C9in = sr3.ReadLine '37
        C10in = sr3.ReadLine '38
        C11in = sr3.ReadLine '39
        C12in = sr3.ReadLine '40
        C20in = sr3.ReadLine '41
        C26in = sr3.ReadLine '42
        ScrollStep = sr3.ReadLine '43
        ACMode = sr3.ReadLine '44
        Zoom = sr3.ReadLine '45
        CubeSpin = sr3.ReadLine '46
        ShowGameX = sr3.ReadLine '47
        CubeStyle = sr3.ReadLine '48
        CubeSize = sr3.ReadLine '49
        SkinFolder = sr3.ReadLine '50
        PackFolder = sr3.ReadLine '51
        s1 = sr3.ReadLine '52
        s2 = sr3.ReadLine '53
        s3 = sr3.ReadLine '54
        s4 = sr3.ReadLine '55
        s5 = sr3.ReadLine '56
        s6 = sr3.ReadLine '57
        s7 = sr3.ReadLine '58
        MStyle = sr3.ReadLine '59
        MMode = sr3.ReadLine '60
        EventVol = sr3.ReadLine '61
        MP3Vol = sr3.ReadLine '62
        ShowClock = sr3.ReadLine '63
        ShowCBinfo = sr3.ReadLine '64
        MButtons = sr3.ReadLine '65
        WheelDirection = sr3.ReadLine '66
        Rotate = sr3.ReadLine '67
        speed = sr3.ReadLine '68
        StartUp = sr3.ReadLine '69
        Controller = sr3.ReadLine '70
        ' The reader is closed before its stream, and both are released before catpath.ini is
        ' opened.
        sr3.Close()
        filestream3.Close()

        ' Button23 writes the catver.ini / genrev.ini path here.
        Dim myFile9 As New System.IO.FileInfo(System.Windows.Forms.Application.StartupPath & "\cfg\catpath.ini")
        ' catpath.ini is optional, and when it is absent CatPath is left unchanged. Only its first
        ' line is read.
        If myFile9.Exists Then
            Dim filestream9 As New System.IO.FileStream(myFile9.FullName, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read)
            Dim sr9 As New System.IO.StreamReader(filestream9)
            CatPath = sr9.ReadLine
            sr9.Close()
            filestream9.Close()
        End If

        ' The font list is the installed families; the stored name is selected in it.
        For Each myFamily As FontFamily In New System.Drawing.Text.InstalledFontCollection().Families
            ComboBox1.Items.Add(myFamily.Name)
        Next
        ' If the stored font is not installed, IndexOf returns -1, and setting SelectedIndex to -1
        ' clears the selection instead of throwing.
        ComboBox1.SelectedIndex = ComboBox1.Items.IndexOf(ChooseFont)

        ' A new list is created each time the form is built, before Dump and the fill calls run.
        myAL = New System.Collections.ArrayList
        Dump()
        ' Fillout selects the stored category in ComboBox16, which FillTree2 fills.
        FillTree2()
        Fillout()
        FillTree1()
        FillTree3()
        FillFavs()
        FillAP()
        FillList()

        ' This is set only after every fill call has returned, so any code that checks LoadFinish
        ' sees False while the controls are still being filled.
        LoadFinish = True
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer components are disposed only on an explicit Dispose, when disposing is
        ' True. The base class Dispose runs in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
