/*
 * Helpers that move a BindingSource to a matching record and turn a Hashtable of column names and
 * values into SQL text fragments. InsertStringFactory and UpdateStringFactory share the same
 * literal rules per type. Null or DBNull becomes NULL; strings get a prefix and doubled quotes;
 * dates become an invariant ISO timestamp; booleans become 1 or 0; Guids are quoted; byte arrays
 * become a 0x hex literal; anything else uses its VB string conversion. Each walks the Hashtable
 * once, so its enumeration order, not insertion order, decides the column order.
 */
using System;
using System.Collections;
using System.Data;
using System.Data.SqlClient;
using System.Globalization;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace Spark.Core
{
    [StandardModule]
    public sealed class modUtilities
    {
        /// <summary>
        /// Find returns the index of the first item whose named property equals the key, and that
        /// index becomes the current position.
        /// </summary>
        public static void MoveBindingPos(BindingSource pBs, string pPropertyName, object pKey)
        {
            pBs.Position = pBs.Find(pPropertyName, pKey);
        }
        public static void MoveBinding(BindingSource pBs, string pPropertyName, object pKey)
        {
            pBs.Position = pBs.Find(pPropertyName, pKey);
        }
        /// <summary>
        /// Returns the column list and the values list for an INSERT. For example, entries
        /// Name="O'Neil" and Qty=3 give " (Name,Qty) Values (N'O''Neil',3)", or the reverse order.
        /// An empty Hashtable gives " () Values ()".
        /// </summary>
        public static string InsertStringFactory(Hashtable MyCol, string StrUniCode = "N")
        {
            int intrec = 0;
            string InsertStr = "";
            string ColStr = "";
            string MyStr = "";
            try
            {
                // Each key and its value are appended in the same loop pass, so the column and
                // value lists stay aligned whatever order the Hashtable yields.
                var oDict = MyCol.GetEnumerator();
                while (oDict.MoveNext())
                {
                    if (oDict.Value == null || Information.IsDBNull(oDict.Value))
                    {
                        InsertStr = InsertStr + ", NULL";
                    }
                    else
                    {
                        string objColType = oDict.Value.GetType().ToString();
                        switch (objColType ?? "")
                        {
                            case "System.String":
                                {
                                    MyStr = Conversions.ToString(oDict.Value);
                                    if (MyStr != "")
                                        MyStr = Strings.Replace(MyStr, "'", "''", 1, -1, CompareMethod.Text);
                                    // StrUniCode defaults to N, which makes a Unicode literal;
                                    // passing an empty string gives a plain quoted literal.
                                    InsertStr = InsertStr + "," + StrUniCode + "'" + MyStr + "'";
                                    break;
                                }
                            case "System.DateTime":
                                {
                                    // A fixed format with invariant culture keeps the text
                                    // independent of the machine's regional settings.
                                    InsertStr = InsertStr + ",'" + ((DateTime)oDict.Value).ToString("yyyy-MM-ddTHH:mm:ss.fff", CultureInfo.InvariantCulture) + "'";
                                    break;
                                }
                            case "System.Boolean":
                                {
                                    if (Operators.ConditionalCompareObjectEqual(oDict.Value, true, false))
                                        InsertStr += ",1";
                                    else
                                        InsertStr += ",0";
                                    break;
                                }
                            case "System.Guid":
                                {
                                    InsertStr = InsertStr + ",'" + oDict.Value + "'";
                                    break;
                                }
                            case "System.Byte[]":
                                {
                                    // BitConverter gives hyphenated pairs such as 0A-FF; removing
                                    // the hyphens yields 0x0AFF.
                                    InsertStr = InsertStr + ",0x" + BitConverter.ToString((byte[])oDict.Value).Replace("-", "");
                                    break;
                                }
                            default:
                                {
                                    InsertStr = Conversions.ToString(Operators.ConcatenateObject(InsertStr + ",", oDict.Value));
                                    break;
                                }
                        }
                    }

                    ColStr = ColStr + "," + oDict.Key;
                    // Every column and value is appended with a leading comma, and on the first
                    // entry that comma is removed, so ",3" becomes "3"; a null first value leaves
                    // " NULL".
                    if (intrec == 0)
                    {
                        InsertStr = InsertStr.Substring(1);
                        ColStr = ColStr.Substring(1);
                    }

                    intrec += 1;
                }

                return " (" + ColStr + ") Values (" + InsertStr + ")";
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                throw ex;
            }
        }

        /// <summary>
        /// Returns comma-separated Key=value pairs such as Name=N'O''Neil',Qty=3 for a SET list;
        /// null values give Key=Null, and an empty Hashtable gives an empty string.
        /// </summary>
        public static string UpdateStringFactory(Hashtable MyCol, string StrUniCode = "N")
        {
            int intrec = 0;
            string ColStr = "";
            try
            {
                string MyStr;
                var oDict = MyCol.GetEnumerator();

                while (oDict.MoveNext())
                {
                    if (oDict.Value == null || Information.IsDBNull(oDict.Value))
                    {
                        ColStr = ColStr + "," + oDict.Key + "=Null";
                    }
                    else
                    {
                        var objColType = oDict.Value.GetType().ToString();
                        switch (objColType ?? "")
                        {
                            case "System.String":
                            case "system.Array":
                                {
                                    MyStr = Conversions.ToString(oDict.Value);
                                    if (MyStr != "")
                                        MyStr = Strings.Replace(MyStr, "'", "''", 1, -1, CompareMethod.Text);
                                    ColStr = ColStr + "," + oDict.Key + "=" + StrUniCode + "'" + MyStr + "'";
                                    break;
                                }
                            case "System.DateTime":
                                {
                                    ColStr = ColStr + "," + oDict.Key + "='" + ((DateTime)oDict.Value).ToString("yyyy-MM-ddTHH:mm:ss.fff", CultureInfo.InvariantCulture) + "'";
                                    break;
                                }
                            case "System.Boolean":
                                {
                                    if (Operators.ConditionalCompareObjectEqual(oDict.Value, true, false))
                                        ColStr = ColStr + "," + oDict.Key + "= 1";
                                    else
                                        ColStr = ColStr + "," + oDict.Key + "= 0";
                                    break;
                                }
                            case "System.Guid":
                                {
                                    ColStr = ColStr + "," + oDict.Key + "='" + oDict.Value + "'";
                                    break;
                                }
                            case "System.Byte[]":
                                {
                                    ColStr = ColStr + "," + oDict.Key + "=0x" + BitConverter.ToString((byte[])oDict.Value).Replace("-", "");
                                    break;
                                }
                            default:
                                {
                                    ColStr = Conversions.ToString(Operators.ConcatenateObject(ColStr + "," + oDict.Key + "=", oDict.Value));
                                    break;
                                }
                        }
                    }
                    // Only the first pair has its leading comma dropped; later pairs keep theirs
                    // as separators.
                    if (intrec == 0)
                        ColStr = ColStr.Substring(1);
                    intrec += 1;
                }

                return ColStr;
            }
            catch (Exception ex)
            {
                // Records the exception in the VB Err state, then rethrows it to the caller.
                ProjectData.SetProjectError(ex);
                throw ex;
            }
        }

    }
}
