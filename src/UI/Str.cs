namespace CMN
{
    public static class Str
    {
        /// <summary>
        /// The earliest place at or after start where one of the separators stands (found says which;
        /// at the same place the first listed wins), or -1 when none does.
        /// </summary>
        public static int IndexOfAny(string text, string[] separators, int start, ref string found)
        {
            int best = -1;
            foreach (var separator in separators)
            {
                int at = text.IndexOf(separator, start, System.StringComparison.Ordinal);
                if (at >= 0 && (best < 0 || at < best))
                {
                    best = at;
                    found = separator;
                }
            }
            return best;
        }
    }
}
