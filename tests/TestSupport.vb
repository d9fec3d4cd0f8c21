Imports System.IO

' What the tests share: the sample owner and depot of stubs/database/sample-data.sql (OWN_ID 1, DPT_ID 1),
' signed in as the login dialog leaves them, (the program's Friend members are visible to the tests).
Public Module TestSupport

    Public Const SampleOwnerId As Long = 1
    Public Const SampleDepotId As Long = 1

    Sub New()
        ' The language file is read from the relative path My.Resources.langFile names.
        Directory.SetCurrentDirectory(Path.GetDirectoryName(GetType(ServiceMain).Assembly.Location))
    End Sub

    ''' <summary>A signed-in context for the sample owner and depot, filled from the database as LoginForm fills it.</summary>
    Public Function SampleContext(Optional ownerId As Long = SampleOwnerId, Optional depotId As Long = SampleDepotId) As SWSecure.SecurityContext
        Dim ctx As New SWSecure.SecurityContext()
        ctx.Login("tester", "secret")
        Using db As New ReportsContext()
            Dim owner = db.LORVAFEN_OWNERS.First(Function(o) o.OWN_ID = ownerId)
            Dim depot = db.LORVAFEN_DEPOTS.First(Function(d) d.DPT_ID = depotId)
            ctx.Owner = New SWSecure.LORVAFEN_OWNERS With {.OWN_ID = owner.OWN_ID, .OWN_UID = owner.OWN_UID, .OWN_NAME = owner.OWN_NAME}
            ctx.Depot = New SWSecure.LORVAFEN_DEPOTS With {.DPT_ID = depot.DPT_ID, .DPT_NAME = depot.DPT_NAME}
        End Using
        Return ctx
    End Function

End Module
