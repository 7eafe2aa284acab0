using System;
using System.Collections.Generic;
using System.Linq;
using System.IO;
using CMN;

public class TabFileTable
{
    #region Members
    List<string> titles_ = new List<string>();
    public List<string> Titles { get { return titles_; } }

    List<List<string>> values = new List<List<string>>();
    public int RowCount { get { return values.Count; } }

    /// <summary>
    /// The column name is matched in lower case because titles are stored that way; an unknown name
    /// gives index -1 and throws.
    /// </summary>
    public string Get(int row, string column)
    {
        return values[row][titles_.IndexOf(column.ToLower())];
    }

    public string Get(int row, int column)
    {
        if (row >= 0 && row < values.Count)
        {
            if (column >= 0 && column < titles_.Count)
            {
                // A row one value short is allowed; the missing last column reads as an empty
                // string.
                if (column == values[row].Count) //handle empty values at the and of a row, e.g., PickUp2Leg
                    return "";
                return values[row][column];
            }
        }
        // Null means the row or column is out of range.
        return null;
    }
    #endregion

    #region Load from file

    /// <summary>
    /// Accepts only this exact header at the start, so renamed or reordered columns are rejected.
    /// </summary>
    public bool CheckCSV(string text)
    {
        return text.Trim().StartsWith("Client,Status,Member Name,Member ID,Member Age,Trip Type,Pickup Time,Pickup Address,Pickup Phone,PU Notes,Dropoff Time,Dropoff Address,Dropoff Phone,DO Notes,Trip ID,Leg ID,Mobility Type,Escorts,Attendants,Infant Seat,Car Seat,Booster,Est Miles");
    }

    public void Load(string path)
    {
        if (path.ToLower().EndsWith(".csv"))
        {
            LoadCSV(path);
        }
    }

    void LoadCSV(string path)
    {
        LoadCSV(File.ReadAllLines(path));
    }

    public void LoadCSV(string[] lines)
    {
        titles_.Clear();
        values.Clear();
        if(lines.Length > 0)
        {
            // Titles are split on plain commas with no quote handling, so header names must not
            // contain commas.
            titles_.AddRange(lines[0].ToLower().Split(new string[] { "," }, StringSplitOptions.None));
        }

        if (lines.Length > 1)
        {
            for(int ln=1; ln<lines.Length; ln++)
            {
                // Only the closing quote of a quoted last field is trimmed. The commas stay, as each
                // one ends a value, the empty values at the end of the line too.
                string row = lines[ln].Trim(' ').TrimEnd('"');
                if (row.Length == 0) continue;
                // A quoted first field is read as any quoted field, from after its opening quote.
                int i = row.StartsWith("\"") ? 1 : 0;
                string sep = i == 1 ? ",\"" : "";// the first new column doesn't begin with a sep
                List<string> list = new List<string>();

                // Loop ends when i becomes -1 (no separator left); a row that ends in a separator
                // reads one more, empty, value at its end.
                while (i <= row.Length && i >= 0)
                {
                    string val = "";
                    int start = 0;
                    if (sep == "" || sep == "," || sep == "\",")
                    {
                        string nxtSep = "";
                        // A field followed by ,\" starts a quoted field, which then reads up to
                        // the next \", so it may contain commas.
                        start = Str.IndexOfAny(row, new string[] { ",\"", "," }, i, ref nxtSep);
                        if (start < 0)
                        {
                            val = row.Substring(i);
                            sep = "";
                            i = start; //exit
                        }
                        else if (nxtSep == ",")
                        {
                            val = row.Substring(i, start - i);
                            sep = ",";
                            i = start + sep.Length;
                        }
                        else if (nxtSep == ",\"")
                        {
                            val = row.Substring(i, start - i);
                            sep = ",\"";
                            i = start + sep.Length;
                        }
                    }
                    else if(sep == ",\"") //sep==",\""
                    {
                        start = row.IndexOf("\",", i);
                        if (start < 0)
                        {
                            val = row.Substring(i);
                            i = start;
                            sep = "";
                        }
                        else
                        {
                            val = row.Substring(i, start - i);
                            sep = "\",";
                            i = start + sep.Length;
                        }
                    }
                    list.Add(val.Trim());
                }
                string[] nextValue = list.ToArray();
                // A row with fewer values than titles is continued by the next line, so quoted
                // text that breaks across lines is joined back into one record: the line's first
                // value (up to the closing quote) ends the record's last one.
                if (ln > 1 && values.Count > 0 && values.Last().Count < titles_.Count) // this is used because the file used to have multiple lines inside the quotes, like pu notes, do notes
                {
                    List<string> v = values[values.Count - 1];
                    v[v.Count - 1] += "\n" + nextValue[0].TrimEnd('"');
                    v.AddRange(nextValue.Skip(1));
                    values[values.Count - 1] = v;
                }
                else
                {
                    values.Add(new List<string>(nextValue));
                }
            }
        }
    }
    #endregion
}
