Imports System.Resources
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Public Class ResourcesTests

    <Fact>
    Public Sub EveryNameADesignerAsksForIsInItsClassResources()
        ' The designers' InitializeComponent reads these: a missing resource set throws, and an image
        ' list whose stream holds fewer images than the keys it names throws at SetKeyName.
        Dim src = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "src")
        ' Each fault is recorded as "Class: name", so one run reports every missing resource
        ' instead of stopping at the first.
        Dim faults As New List(Of String)
        For Each f In Directory.GetFiles(src, "*.vb")
            Dim text = File.ReadAllText(f)
            ' Only files that build a ComponentResourceManager for a type are checked; group 1 is
            ' that type's name, used as the resource base name under the LorriLix root namespace.
            Dim m = Regex.Match(text, "ComponentResourceManager\(GetType\((\w+)\)\)")
            If Not m.Success Then Continue For
            Dim rm As New ResourceManager("LorriLix." & m.Groups(1).Value, GetType(LorriLix.AppSettings).Assembly)
            ' Group 1 is the resource key; group 2, present when a cast type follows the call, is
            ' the expected type's full name, and without it the value must be a String.
            For Each r As Match In Regex.Matches(text, "resources\.Get(?:Object|String)\(""([^""]+)""\)(?:, ([\w.]+)\))?")
                Dim t = rm.GetObject(r.Groups(1).Value)?.GetType()
                ' Walks up from the stored object's type, so a subclass passes: a Bitmap where
                ' System.Drawing.Image is expected goes Bitmap to Image and matches, while
                ' reaching Nothing marks a missing or mismatched resource.
                Do Until t Is Nothing OrElse t.FullName = If(r.Groups(2).Success, r.Groups(2).Value, "System.String")
                    t = t.BaseType
                Loop
                If t Is Nothing Then faults.Add(m.Groups(1).Value & ": " & r.Groups(1).Value)
            Next
            For Each k As Match In Regex.Matches(text, "Me\.(\w+)\.Images\.SetKeyName\((\d+),")
                Dim list As New ImageList()
                list.ImageStream = CType(rm.GetObject(k.Groups(1).Value & ".ImageStream"), ImageListStreamer)
                ' Group 2 is the index, so SetKeyName(3, ...) needs at least four images and a
                ' count of three or fewer is a fault.
                If list.Images.Count <= CInt(k.Groups(2).Value) Then faults.Add(m.Groups(1).Value & ": " & k.Value)
            Next
        Next
        Assert.Empty(faults)
    End Sub

End Class
