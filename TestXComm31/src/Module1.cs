using System;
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

    // An address box read as the timers read it: Val of the text (0 when it holds no number),
    // rounded. False, with 0, when that falls outside the short range.
    public static bool TryValShort(string text, out short value)
    {
        double rounded = Math.Round(Conversion.Val(text));
        bool fits = rounded >= short.MinValue && rounded <= short.MaxValue;
        value = fits ? (short) rounded : (short) 0;
        return fits;
    }
}
