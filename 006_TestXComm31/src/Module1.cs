using Microsoft.VisualBasic.CompilerServices;

namespace TestXComm31;

[StandardModule]
internal sealed class Module1
{
    public static bool Pausa;

    public static string TrackTitle;
}
