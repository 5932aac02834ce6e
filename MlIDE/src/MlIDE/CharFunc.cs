/*
 * Guesses the text encoding of a raw byte array by checking byte patterns in stages, and returns
 * null when it reaches no guess. A first pass over every byte looks for control bytes, and if it
 * finds any it chooses between little-endian UTF-16 and no answer. Otherwise escape sequences are
 * searched next, and the first match returns. If none matches, three separate passes score
 * Shift-JIS, EUC and UTF-8 byte shapes, and only a strictly highest score picks an encoding.
 */
using System.Text;

public class CharFunc
{
    /// <summary>
    /// An empty array makes every loop skip and leaves all scores at 0, so the tie at the end
    /// returns null.
    /// </summary>
    public static Encoding GetCode(byte[] byts)
    {
        //変数の宣言
        int intLen = byts.Length;   //byte配列の大きさ
        int _EUC = 0;
        // Counts 0x00 bytes whose previous byte is 7-bit, the shape of ASCII characters stored in
        // two-byte units.
        int _NullAfterAscii = 0;
        int _Shift_JIS = 0;
        int _Unicode0 = 0;
        int _UTF_8 = 0;
        byte b1;    //現在の文字
        byte b2;    //一つ先の文字

        for (int i = 0; i < intLen; i++)
        {
            //0x06以下、0x7F、0xFFのいずれかが含まれているかどうかのチェック
            if (byts[i] <= 0x06 || byts[i] == 0x7F || byts[i] == 0xFF)
            {
                //含まれている場合はUnicodeかどうか判別 Unicode0数増加
                _Unicode0++;
                // A 0x00 counts here only when it is neither the first nor the last byte. For 0x41
                // 0x00 0x42 0x00, the 0x00 at index 1 counts and the one at index 3 does not, and
                // UTF-16 is still returned.
                if (((intLen - 1) > i) && (byts[i] == 0x00 && i > 0 && byts[i - 1] <= 0x7F))
                {
                    _NullAfterAscii++;
                }
            }
        }


        //制御文字が含まれ、かつ直前がASCIIである0x00がある場合はUnicodeである可能性が高い
        if (_Unicode0 > 0)
        {
            if ((_NullAfterAscii > 0))
            {
                return Encoding.Unicode;
            }
            else
            {
                // Control bytes without that pattern give no guess, so the later searches never
                // run for such input.
                return null;
            }

        }
        else
        {
            //ISO-2022-JP探し
            for (int i = 0; i < intLen - 1; i++)
            {
                b1 = byts[i];
                b2 = byts[i + 1];
                // The first escape byte followed by a listed sequence ends the whole method, and
                // an escape with no match lets the scan go on.
                if (b1 == 0x1b)
                {
                    if (b2 >= 0x80)
                    {
                        return System.Text.Encoding.ASCII;
                    }
                    else if (((intLen - 2) > i) && (b2 == '$') && (byts[i + 2] == '@'))
                    {
                        return Encoding.GetEncoding(50220);
                    }
                    else if (((intLen - 2) > i) && (b2 == '$') && (byts[i + 2] == 'B'))
                    {
                        return Encoding.GetEncoding(50220);
                    }
                    else if (((intLen - 5) > i) && (b2 == '&') && (byts[i + 2] == '@') && (byts[i + 3] == 0x1b) && (byts[i + 4] == '$') && (byts[i + 5] == 'B'))
                    {
                        return Encoding.GetEncoding(50220);
                    }
                    else if (((intLen - 3) > i) && (b2 == '$') && (byts[i + 2] == '(') && (byts[i + 3] == 'D'))
                    {
                        return Encoding.GetEncoding(50220);
                    }
                    else if (((intLen - 2) > i) && (b2 == '(') && (byts[i + 2] == 'B' || byts[i + 2] == 'J'))
                    {
                        return Encoding.GetEncoding(50220);
                    }
                    else if (((intLen - 2) > i) && (b2 == '(') && (byts[i + 2] == 'I'))
                    {
                        return Encoding.GetEncoding(50220);
                    }
                }
            }

            //Shift-JIS探し
            for (int i = 0; i < intLen - 1; i++)
            {
                b1 = byts[i];
                b2 = byts[i + 1];
                // A lead byte in 0x81-0x9F or 0xE0-0xFC followed by a trail byte in range counts
                // as one two-byte character. The i++ skips the trail so it is not read again as a
                // lead.
                if (((b1 >= 0x81) && (b1 <= 0x9F)) || ((b1 >= 0xE0) && (b1 <= 0xFC)))
                {
                    if (((b2 >= 0x40) && (b2 <= 0x7E)) || ((b2 >= 0x80) && (b2 <= 0xFC)))
                    {
                        _Shift_JIS += 2;
                        i++;
                    }
                }
            }

            //EUC探し
            for (int i = 0; i < intLen - 1; i++)
            {
                b1 = byts[i];
                b2 = byts[i + 1];
                // Two bytes in 0xA1-0xFE, or 0x8E followed by a byte in 0xA1-0xDF, score 2, and
                // 0x8F followed by two such bytes scores 3.
                if (((b1 >= 0xA1 && b1 <= 0xFE) && (b2 >= 0xA1 && b2 <= 0xFE)) || (b1 == 0x8E && (b2 >= 0xA1 && b2 <= 0xDF)))
                {
                    _EUC += 2;
                    i++;
                }
                else if ((intLen - 2) > i && b1 == 0x8F && (b2 >= 0xA1 && b2 <= 0xFE) && (byts[i + 2] >= 0xA1 && byts[i + 2] <= 0xFE))
                {
                    _EUC += 3;
                    i += 2;
                }
            }
            //UTF-8探し
            for (int i = 0; i < intLen - 1; i++)
            {
                b1 = byts[i];
                b2 = byts[i + 1];
                // Only two- and three-byte sequences are scored, so four-byte leads and stray
                // continuation bytes add nothing.
                if (((b1 >= 0xC0 && b1 <= 0xDF) && (b2 >= 0x80 && b2 <= 0xBF)))
                {
                    _UTF_8 += 2;
                    i++;
                }
                else if ((intLen - 2) > i && ((b1 >= 0xE0 && b1 <= 0xEF) && (b2 >= 0x80 && b2 <= 0xBF) && ((byts[i + 2] >= 0x80 && byts[i + 2] <= 0xBF))))
                {
                    _UTF_8 += 3;
                    i += 2;
                }
            }
            //当てはまる文字数が多いエンコード方式で確定する
            if (_EUC > _Shift_JIS && _EUC > _UTF_8)
            {
                return Encoding.GetEncoding(51932);
            }
            else if (_Shift_JIS > _EUC && _Shift_JIS > _UTF_8)
            {
                return Encoding.GetEncoding(932);
            }
            else if (_UTF_8 > _EUC && _UTF_8 > _Shift_JIS)
            {
                return Encoding.UTF8;
            }
            else
                return null;
        }
    }
}
