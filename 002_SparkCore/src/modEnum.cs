/*
 * Accounting enumerations for account types, third-party kinds, balance sheet groups, price levels
 * and debit/credit sides; each starts at 1, so later members number on consecutively.
 */
using System.ComponentModel;
using Microsoft.VisualBasic.CompilerServices;

namespace Spark.Core
{
    [StandardModule]
    public sealed class modEnum
    {
        #region "Clean Code"

        /// <summary>
        /// Values run from 1 to 15; for example Income is 10 and ReceivablePayable is 15. No member
        /// is 0, so default(SysAccType) names no member.
        /// </summary>
        public enum SysAccType : int
        {
            AccountPayable = 1,
            AccountReceivable,
            Banks,
            Cash,
            CashAndBanks,
            Equity,
            EquityAndLongTermliability,
            LongTermliability,
            Expenses,
            Income,
            FixedAssets,
            OtherAssets,
            Inventory,
            UnClassified,
            ReceivablePayable
        }

        public enum ThirdPartyType : int
        {
            Customer = 1,
            Supplier,
            Bank,
            Employee,
            BranchAccounts,
            Cash,
            Others
        }

        /// <summary>
        /// Each Description holds a heading and a sub-heading joined by a dot.
        /// </summary>
        public enum BalanceSheetGroup : int
        {
            [Description("Assets.Current Assets")]
            Assets_CurrentAssets = 1,
            [Description("Assets.Fixed Assets")]
            Assets_FixedAssets,
            [Description("Libailities & Equity.Libilities")]
            LibailitiesEquity_Libilities,
            [Description("Libailities & Equity.Current Liabilities")]
            LibailitiesEquity_CurrentLiabilities,
            [Description("Libailities & Equity.Equity")]
            LibailitiesEquity_Equity
        }

        public enum PriceCategory : int
        {
            Price1 = 1,
            Price2,
            Price3
        }

        public enum DC : int
        {
            Debit = 1,
            Credit
        }

        #endregion
    }
}
