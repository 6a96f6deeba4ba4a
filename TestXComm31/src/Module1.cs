using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace TestXComm31;

[StandardModule]
internal sealed class Module1
{
    public static bool Pausa;

    public static string TrackTitle;

    // Seconds of a track as minutes:seconds, e.g. 75 gives "01:15".
    public static string FormatTime(short seconds)
    {
        return Strings.Format(seconds / 60, "00") + ":" + Strings.Format(seconds % 60, "00");
    }
}
