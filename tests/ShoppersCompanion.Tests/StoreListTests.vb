Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' The store list's jobs, driven through the default instances frmMain and frmSites as the program
''' joins them: frmMain's store-list button shows frmSites, whose double-click hands the link over.
''' </summary>
<TestFixture>
Public Class StoreListTests

    ''' <summary>
    ''' Shows frmMain, then clicks its store-list button so frmSites opens the way a user opens it;
    ''' returning the default instance means every test shares one frmSites.
    ''' </summary>
    Private Shared Function OpenStoreList() As frmSites
        My.Forms.frmMain.Show()
        My.Forms.frmMain.btnSites.PerformClick()
        Return My.Forms.frmSites
    End Function

    ''' <summary>
    ''' ListBox's OnDoubleClick is protected, so reflection calls it to raise the DoubleClick event
    ''' without a mouse.
    ''' </summary>
    Private Shared Sub DoubleClick(ByVal list As ListBox)
        GetType(ListBox).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(list, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Hiding after each test means every test starts with the list hidden, while the shared
    ''' instance keeps its last selection.
    ''' </summary>
    <TearDown>
    Public Sub HideStoreList()
        My.Forms.frmSites.Hide()
    End Sub

    <Test>
    Public Sub StoreListButtonShowsAllStores()
        Dim sites As frmSites = OpenStoreList()
        Assert.That(sites.Visible, [Is].True)
        Assert.That(sites.ListBox1.Items.Count, [Is].EqualTo(239))
    End Sub

    ''' <summary>
    ''' The tab and the registered sign are part of these items' text, so selection and the Text
    ''' check at 112 must match them exactly.
    ''' </summary>
    <TestCase("Netflix")>
    <TestCase("Rossetta Stone" & vbTab)>
    <TestCase("Discover it® (14 Months)")>
    Public Sub DoubleClickOnStoreHidesList(ByVal store As String)
        Dim sites As frmSites = OpenStoreList()
        sites.ListBox1.SelectedItem = store
        Assert.That(sites.ListBox1.Text, [Is].EqualTo(store))
        DoubleClick(sites.ListBox1)
        Assert.That(sites.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub DoubleClickWithNothingSelectedKeepsListOpen()
        Dim sites As frmSites = OpenStoreList()
        ' An index of -1 clears the selection.
        sites.ListBox1.SelectedIndex = -1
        DoubleClick(sites.ListBox1)
        Assert.That(sites.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub CloseHidesAndStoreListButtonBringsBackSameSelection()
        Dim sites As frmSites = OpenStoreList()
        sites.ListBox1.SelectedItem = "Target"
        sites.Button1.PerformClick()
        Assert.That(sites.Visible, [Is].False)
        ' Only passes if Button1 hides frmSites rather than closing it, since a closed default
        ' instance would come back new without "Target" selected.
        Dim again As frmSites = OpenStoreList()
        Assert.That(again, [Is].SameAs(sites))
        Assert.That(again.Visible, [Is].True)
        Assert.That(again.ListBox1.Text, [Is].EqualTo("Target"))
    End Sub
End Class
