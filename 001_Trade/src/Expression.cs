using Microsoft.VisualBasic;

namespace Trade
{
    /**
     * 表現クラス
     */
    public class Expression
    {

        /** メンバ変数 */
        private Common common;                                      //!< 共通クラス

        /** 定数 */

        // プロダクト
        public const string P_PRODUCT_NAME = "キラトレ☆スマート";     //!< プロダクト名
        public const string P_PRODUCT_COMPANY = "サンプル商会";     //!< 会社
        public const string P_PRODUCT_COPYRIGHT = "Copyright 2018 サンプル商会";      //!< 版権表記
        public const string P_PRODUCT_VERSION = "2.0.0";            //!< プロダクトバージョン

        // ファンクション
        public const string P_FUNCTION_TOP = "メインモード";         //!< メイン
        public const string P_FUNCTION_WATCH = "逆ウォッチモード";     //!< 逆ウォッチ
        public const string P_FUNCTION_PLOT = "プロットモード";       //!< プロット
        public const string P_FUNCTION_WATCHLIST = "逆ウォッチリスト";  //!< 逆ウォッチリスト
        public const string P_FUNCTION_CHART = "チャートモード";       //!< チャート
        public const string P_FUNCTION_SETTING = "設定";             //!< 設定

        // 企業
        public const string P_COMPANY_CODE = "コード";                 //!< code
        /// <summary>
        /// The full-width space inside these two-character headers is part of the text, spacing
        /// them out beside the longer headers.
        /// </summary>
        public const string P_COMPANY_NAME = "銘　柄";                 //!< name
        public const string P_COMPANY_ABBREVIATION = "通　称";         //!< abbreviation
        /// <summary>
        /// The unit marker in this header is fixed text, so values shown under it must already be
        /// in that unit.
        /// </summary>
        public const string P_COMPANY_CAPITAL = "時価総額(M)";         //!< capital

        // 価格
        public const string P_PRICEDATE = "日付";                     //!< pricedate
        public const string P_PRICESTART = "始値";                    //!< pricestart
        public const string P_PRICEMAX = "高値";                      //!< pricemax
        public const string P_PRICEMIN = "安値";                      //!< pricemin
        public const string P_PRICEEND = "終値";                      //!< priceend
        public const string P_VOLUME = "出来高";                      //!< volume

        // 率
        public const string P_BUYSELLPRICEN = "売買代金";              //!< buysellprice
        public const string P_VOLUMERATE = "出来高率";                 //!< volumerate
        /// <summary>
        /// The leading full-width space in these two moving-average labels is part of the text and
        /// sets them off from the rate header they follow.
        /// </summary>
        public const string P_VOLUMERATEMA01 = "　5MA";               //!< volumeratema01
        public const string P_VOLUMERATEMA02 = "　25MA";              //!< volumeratema02
        public const string P_VOLUMERATEMAESTRANGEMENT = "乖離率";      //!< volumerateestrangement

        // メッセージ
        public const string P_MSG001 = "銘柄が選択されていません。";
        public const string P_MSG002 = "該当する銘柄がありませんでした。";
        public const string P_MSG_AGGREGATE = "集計中・・・";
        public const string P_MSG_CONFIRMATION = "確認";


        /**
         * コンストラクタ
         */
        public Expression()
        {
            // Each Expression gets its own Common instance; Common keeps no fields, so one
            // instance per Expression is enough.
            this.common = new Common();
        }

    }
}
