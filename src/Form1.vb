Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ''create the arrays we need for the random words to be generated
        Dim adjstring As String = "yellow-bellied,slimy,barnicled,crusty,unwashed,unshaven,layabout,peg-legged,back-stabbing,no good,girly,uncivilized,scurvy-filled,dirty,smelly,unloved,undead"

        ' sail and blood appear twice, so each is picked twice as often.
        Dim n1string As String = "slime,brine,bilge,rum,saltwater,grog,blood,wash-water,beer,sand,foam,wench,kraken,zombie,skeleton,land,sea,ocean,gold,parrot,sail,rope,peg-leg,earring,pump,hammer,sword,ship,sail,island,fine black cloth,ale,blood"

        Dim v2string As String = "thieves,snatchers,loving rogues,lubbers,sneaks,stealing pirates,using scoundrels,taking freebooters,pilfering sea dogs,wanna-be buccaneer,hearted corsairs,dogs,swabbies,grabbing maties"

        adj = adjstring.Split(","c)
        n1 = n1string.Split(","c)
        v2 = v2string.Split(","c)

        ' Show and copy a first phrase now rather than after the 5000 ms interval; sender and e
        ' are unused.
        changeTimer_Tick(Nothing, Nothing)

    End Sub
    Dim adj() As String
    Dim n1() As String
    Dim v2() As String
    Dim rand As Random

    ''' <summary>
    ''' Also called from Form1_Load. Next never returns a negative number, so Mod gives an index
    ''' from 0 to Length - 1.
    ''' </summary>
    Private Sub changeTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles changeTimer.Tick
        rand = New Random()
        ''create a random insult
        currentInsult.Text = "ye " & _
            adj(rand.Next Mod adj.Length) & " " & _
            n1(rand.Next Mod n1.Length) & " " & _
            v2(rand.Next Mod v2.Length)
        ''put the insult into the clipboard; while another program holds it open, skip this copy
        Try
            Clipboard.SetDataObject(currentInsult.Text)
        Catch ex As System.Runtime.InteropServices.ExternalException
        End Try
    End Sub


End Class
