/*
 * Converts loosely typed values, such as DataRow cells, to nullable numbers, booleans and dates by
 * parsing their ToString text with the standard TryParse methods. Null input, or text that does
 * not parse, gives null instead of an exception. DBNull.Value, whose text is empty, also gives
 * null.
 */
using System;

namespace UysFiltreLib{
public class TryParse
{
    public static int? GetInt(object Deger)
    {
        int iDeger;
        return (Deger != null && int.TryParse(Deger.ToString(), out iDeger)) ? (int?)iDeger : null;
    }

    /// <summary>
    /// Parses as a 16-bit value, so "40000" gives null even though it would fit in the returned
    /// int?.
    /// </summary>
    public static int? GetInt16(object Deger)
    {
        Int16 iDeger;
        return (Deger != null && Int16.TryParse(Deger.ToString(), out iDeger)) ? (int?)iDeger : null;
    }

    /// <summary>
    /// bool.TryParse accepts only "true" or "false" in any letter case, so "1" gives null.
    /// </summary>
    public static bool? GetBool(object Deger)
    {
        bool bDeger;
        return (Deger != null && bool.TryParse(Deger.ToString(), out bDeger)) ? (bool?)bDeger : null;
    }
    public static DateTime? GetDateTime(object Deger)
    {
        DateTime dDeger;
        return (Deger != null && DateTime.TryParse(Deger.ToString(), out dDeger)) ? (DateTime?)dDeger : null;
    }

    public static decimal? GetDecimal(object Deger)
    {
        decimal mDeger;
        return (Deger != null && decimal.TryParse(Deger.ToString(), out mDeger)) ? (decimal?)mDeger : null;
    }

    public static double? GetDouble(object Deger)
    {
        double dDeger;
        return (Deger != null && double.TryParse(Deger.ToString(), out dDeger)) ? (double?)dDeger : null;
    }

    public static float? GetFloat(object Deger)
    {
        float fDeger;
        return (Deger != null && float.TryParse(Deger.ToString(), out fDeger)) ? (float?)fDeger : null;
    }
    public static byte? GetByte(object Deger)
    {
        byte bDeger;
        return (Deger != null && byte.TryParse(Deger.ToString(), out bDeger)) ? (byte?)bDeger : null;
    }
}

}
