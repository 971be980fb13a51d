using System;
using System.Globalization;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace Trade
{
    /**
     * 共通クラス
     */
    public class Common
    {

        /**
         * コンストラクタ
         */
        public Common()
        {
        }

        /**
         * 天井・底を基準に引数の値を丸める関数
         * @param double _dblValue     対象値
         * @param int _intDigit        丸める小数点以下桁数
         * @return double 丸めた値
         */
        public double getNumericAligned(double _dblValue, int _intDigit)
        {
            // Scale factor for the chosen number of decimal places, e.g. 2 gives 100. A negative
            // digit count such as -1 gives 0.1, which rounds to tens.
            decimal decDigit = new decimal(Math.Pow(10, _intDigit));
            decimal decValue;
            // The double goes through its text form, exponent notation included, into a decimal.
            // If that text does not parse, decValue stays 0 and the result is 0.
            decimal.TryParse(Conversions.ToString(_dblValue), NumberStyles.Number | NumberStyles.AllowExponent, null, out decValue);

            // Positive values round up and zero or negative values round down, so rounding is
            // always away from zero. For example, 1.231 with 2 digits becomes 1.24, and -1.231
            // becomes -1.24.
            if (decValue > decimal.Zero)
                return Convert.ToDouble(Math.Ceiling(decValue * decDigit) / decDigit);
            else
                return Convert.ToDouble(Math.Floor(decValue * decDigit) / decDigit);
        }

        /**
         * NULLを""に変換する関数
         * @param object _value     対象値
         * @return object 変換した値
         */
        public object NullToString(object _value)
        {

            // Only DBNull is replaced. A plain null reference is returned as null.
            if (Information.IsDBNull(_value))
                return "";
            else
                return _value;
        }

        /**
         * NULLを0に変換する関数
         * @param object _value     対象値
         * @return object 変換した値
         */
        public object NullToNumeric(object _value)
        {

            // A DBNull value becomes the boxed integer 0, not a double.
            if (Information.IsDBNull(_value))
                return 0;
            else
                return _value;
        }

        /**
         * NULLをFalseに変換する関数
         * @param object _value     対象値
         * @return bool 変換した値
         */
        public bool NullToBoolean(object _value)
        {

            // Only DBNull is mapped to false. Any other value goes through the Visual Basic
            // Boolean conversion.
            if (Information.IsDBNull(_value))
                return false;
            else
                return Conversions.ToBoolean(_value);
        }

        /**
         * 空データを0に変換する関数
         * @param object _value     対象値
         * @return object 変換した値
         */
        public object NothingToNumeric(object _value)
        {

            // The numeric check comes first, so a numeric string such as "12" is returned as the
            // same string, not converted.
            if (Versioned.IsNumeric(_value))
            {
                return _value;
            }
            else if (Information.IsNothing(_value))
            {
                return 0;
            }
            else if (Operators.ConditionalCompareObjectEqual(_value, "", false))
            {
                return 0;
            }
            else
            {
                return _value;
            }
        }

        /**
         * 空データを""に変換する関数
         * @param object _value     対象値
         * @return object 変換した値
         */
        public object NothingToString(object _value)
        {

            if (Information.IsNothing(_value))
                return "";
            else
                return _value;
        }

        /**
         * データを空に変換する関数
         * @param object _value     対象値
         * @return object 変換した値
         */
        public object ValueToNull(object _value)
        {

            // Both DBNull and the empty string become null, so either can be stored back as a
            // missing value.
            if (Information.IsDBNull(_value))
                return null;
            else if (Operators.ConditionalCompareObjectEqual(_value, "", false))
                return null;
            else
                return _value;
        }

        /**
         * プログラムのバージョン取得関数
         * @param string _strTitle     プログラム名
         * @param string _strMode      プログラムモード
         * @param string _strVer       バージョン
         * @return string バージョン表記
         */
        public string getProgramVer(string _strTitle, string _strMode, string _strVer)
        {
            return _strTitle + "　" + _strMode + "　Ver " + _strVer;
        }


    }
}
