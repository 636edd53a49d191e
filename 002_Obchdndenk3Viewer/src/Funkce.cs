using System;

namespace Obchdní_deník_3_Viewer
{
    /// <summary>
    /// Stateless helper.
    /// </summary>
    public class Funkce
    {
        /// <summary>
        /// Maps an instrument symbol to a flag icon number by prefix only, so just the first part
        /// of the symbol decides the flag. Null input throws on ToLower. Unmatched symbols,
        /// including an empty one, give 2.
        /// </summary>
        public int Flag(string instrument)
        {

            // ToLower uses the current culture, so prefix matching depends on it. Under Turkish
            // casing, for example, "SILVER" lowers to "sılver" and gives 2, not 16.
            instrument = instrument.ToLower();

            // Only the start of the symbol counts: "EURUSD" gives 6, not 12, and "USDJPY" gives 12,
            // not 8. The first matching branch wins, so a new prefix that overlaps another must be
            // placed with that order in mind.
            if (instrument.StartsWith("usd") || instrument.StartsWith("dow") || instrument.StartsWith("nsdq") || instrument.StartsWith("sp") || instrument.StartsWith("us500") || instrument.StartsWith("us30") || instrument.StartsWith("us100") || instrument.StartsWith("us.500") || instrument.StartsWith("us.30") || instrument.StartsWith("us.100") )
            {
                return 12; //USA
            }
            else if (instrument.StartsWith("eur") || instrument.StartsWith("stox"))
            {
                return 6; //Eurozone
            }
            else if (instrument.StartsWith("gbp") || instrument.StartsWith("ftse"))
            {
                return 7; //UK
            }
            else if (instrument.StartsWith("aud"))
            {
                return 4; //Australia
            }
            else if (instrument.StartsWith("cad"))
            {
                return 5; //Canada
            }
            else if (instrument.StartsWith("nzd"))
            {
                return 10; //New Zealand
            }
            else if (instrument.StartsWith("chf"))
            {
                return 13; //Switzerland
            }
            else if (instrument.StartsWith("dax") || instrument.StartsWith("de30") || instrument.StartsWith("de.30"))
            {
                return 14; //Germany
            }
            else if (instrument.StartsWith("xau") || instrument.StartsWith("gold"))
            {
                return 15; //Gold
            }
            else if (instrument.StartsWith("oil") || instrument.StartsWith("wti") || instrument.StartsWith("cl") || instrument.StartsWith("brent") || instrument.StartsWith("crude"))
            {
                return 17; //WTI Crude Oil
            }
            else if (instrument.StartsWith("xag") || instrument.StartsWith("silver"))
            {
                return 16; //Silver
            }
            else if (instrument.StartsWith("jpy"))
            {
                return 8; //Japan
            }
            else if (instrument.StartsWith("nok"))
            {
                return 9; //Norway
            }
            else if (instrument.StartsWith("sgd"))
            {
                return 18; //Singapore
            }
            else if (instrument.StartsWith("zar"))
            {
                return 19; //South Africa
            }
            else if (instrument.StartsWith("try"))
            {
                return 20; //Turkey
            }
            else if (instrument.StartsWith("rub"))
            {
                return 11; //Russia
            }
            else if (instrument.StartsWith("cny"))
            {
                return 21; //China
            }
            else if (instrument.StartsWith("czk"))
            {
                return 22; //Czech Republic
            }
            else if (instrument.StartsWith("mxn"))
            {
                return 23; //Mexico
            }
            else
            {
                return 2; //rest of the world
            }
        }


    }
}
