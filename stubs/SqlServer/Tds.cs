// Stand-in for Microsoft SQL Server (a test double, not part of the product).
// Tds.cs: the TDS 7.4 protocol as System.Data.SqlClient speaks it (no TLS).
using System;
using System.Collections.Generic;
using System.IO;
using System.Net.Sockets;
using System.Text;

namespace SqlServerStandIn
{
    class TdsConnection
    {
        /// <summary>
        /// Every reply uses 4096-byte packets. The packet size the client asks for in its login is
        /// ignored, whereas SQL Server adopts it and reports the change in the login reply.
        /// </summary>
        const int PacketSize = 4096;
        static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };
        readonly TcpClient client;
        readonly NetworkStream ns;
        Session session;
        byte packetId;

        public TdsConnection(TcpClient client) { this.client = client; ns = client.GetStream(); client.NoDelay = true; }

        public void Run()
        {
            try
            {
                while (true)
                {
                    var (type, status, data) = ReadMessage();
                    if (data == null) break;
                    if (type == 0x12) { SendPrelogin(); continue; }
                    if (type == 0x10) { if (!Login(data)) break; continue; }
                    // An attention is answered only after the previous request has fully run,
                    // because this loop handles one message at a time. SQL Server instead cancels
                    // the request that is still running.
                    if (type == 0x06) { Send(new List<Item> { new DoneItem { Status = 0x20 } }); continue; }
                    if (session == null) break;
                    if ((status & 0x08) != 0) session.Reset(false);
                    else if ((status & 0x10) != 0) session.Reset(true);
                    switch (type)
                    {
                        case 0x01:
                            {
                                int pos = SkipHeaders(data);
                                Send(session.ExecBatch(Encoding.Unicode.GetString(data, pos, data.Length - pos)));
                                break;
                            }
                        case 0x03: Send(Rpc(data)); break;
                        case 0x0E:
                            {
                                int pos = SkipHeaders(data);
                                Send(session.TxRequest(BitConverter.ToUInt16(data, pos)));
                                break;
                            }
                        // Bulk load and any other packet type not listed above get a made-up error
                        // 50000, whereas SQL Server carries out bulk copy requests.
                        default:
                            Send(new List<Item> { new ErrorItem { Number = 50000, Class = 16, Message = $"Packet type {type} is not supported by this stand-in." }, new DoneItem { Status = 0x02 } });
                            break;
                    }
                }
            }
            catch (IOException) { }
            catch (SocketException) { }
            catch (ObjectDisposedException) { }
            catch (Exception e) { Console.Error.WriteLine(e); }
            finally
            {
                session?.Dispose();
                try { client.Close(); } catch { }
            }
        }

        // ---- packets ----

        bool ReadFull(byte[] buf, int count)
        {
            int off = 0;
            while (off < count)
            {
                int n = ns.Read(buf, off, count - off);
                if (n <= 0) return false;
                off += n;
            }
            return true;
        }

        (byte type, byte status, byte[] data) ReadMessage()
        {
            var ms = new MemoryStream();
            byte type = 0, status = 0;
            bool first = true;
            var hdr = new byte[8];
            while (true)
            {
                if (!ReadFull(hdr, 8)) return (0, 0, null);
                int len = (hdr[2] << 8) | hdr[3];
                var body = new byte[Math.Max(0, len - 8)];
                if (!ReadFull(body, body.Length)) return (0, 0, null);
                if (first) { type = hdr[0]; status = hdr[1]; first = false; }
                ms.Write(body, 0, body.Length);
                if ((hdr[1] & 0x01) != 0 || hdr[0] == 0x06) break;
            }
            return (type, status, ms.ToArray());
        }

        void SendPacket(byte type, byte[] payload)
        {
            int off = 0;
            var buf = new MemoryStream();
            do
            {
                int chunk = Math.Min(PacketSize - 8, payload.Length - off);
                bool last = off + chunk >= payload.Length;
                int len = chunk + 8;
                buf.WriteByte(type);
                buf.WriteByte((byte)(last ? 0x01 : 0x00));
                buf.WriteByte((byte)(len >> 8)); buf.WriteByte((byte)len);
                buf.WriteByte(0); buf.WriteByte(0);
                buf.WriteByte(++packetId); buf.WriteByte(0);
                buf.Write(payload, off, chunk);
                off += chunk;
            } while (off < payload.Length);
            var bytes = buf.ToArray();
            ns.Write(bytes, 0, bytes.Length);
            ns.Flush();
        }

        static int SkipHeaders(byte[] d) => d.Length >= 4 ? BitConverter.ToInt32(d, 0) : 0;

        // ---- pre-login and login ----

        void SendPrelogin()
        {
            byte[] p =
            {
                0x00, 0x00, 0x1A, 0x00, 0x06,
                0x01, 0x00, 0x20, 0x00, 0x01,
                0x02, 0x00, 0x21, 0x00, 0x01,
                0x03, 0x00, 0x22, 0x00, 0x00,
                0x04, 0x00, 0x22, 0x00, 0x01,
                0xFF,
                0x0D, 0x00, 0x0F, 0xA0, 0x00, 0x00,   // version 13.0.4000
                0x02,                                 // encryption not supported
                0x00,                                 // instance
                0x00                                  // MARS off
            };
            // Because this reply refuses encryption, a client that requires TLS cannot connect.
            // SQL Server would negotiate TLS here.
            SendPacket(0x04, p);
        }

        bool Login(byte[] d)
        {
            string Str(int at)
            {
                int off = BitConverter.ToUInt16(d, at), len = BitConverter.ToUInt16(d, at + 2);
                return off + len * 2 <= d.Length ? Encoding.Unicode.GetString(d, off, len * 2) : "";
            }
            string user = Str(40), db = Str(68);
            int poff = BitConverter.ToUInt16(d, 44), plen = BitConverter.ToUInt16(d, 46);
            var pw = new byte[plen * 2];
            for (int i = 0; i < pw.Length && poff + i < d.Length; i++)
            {
                int b = d[poff + i] ^ 0xA5;
                pw[i] = (byte)(((b << 4) | (b >> 4)) & 0xFF);
            }
            string password = Encoding.Unicode.GetString(pw);
            // Windows (SSPI) logins are always refused with error 18452, whereas SQL Server
            // accepts them when Windows or mixed authentication is enabled.
            bool integrated = (d[25] & 0x80) != 0 || BitConverter.ToUInt16(d, 80) > 0;
            var items = new List<Item>();
            if (integrated)
                items.Add(new ErrorItem { Number = 18452, Class = 14, Message = "Login failed. The login is from an untrusted domain and cannot be used with Integrated authentication (this SQL Server stand-in accepts SQL logins only)." });
            else if (!user.Equals(Server.User, StringComparison.OrdinalIgnoreCase) || password != Server.Password)
                items.Add(new ErrorItem { Number = 18456, Class = 14, Message = $"Login failed for user '{user}'." });
            else
            {
                string name = string.IsNullOrEmpty(db) ? "master" : Server.DbName(db);
                if (name == null)
                    items.Add(new ErrorItem { Number = 4060, Class = 11, Message = $"Cannot open database \"{db}\" requested by the login. The login failed." });
                else
                {
                    session = new Session { CurrentDb = name, LoginDb = name };
                    var w = new TdsWriter();
                    w.EnvDb(name, "master");
                    w.B(0xE3); w.U16(8); w.B(7); w.B(5); w.Bytes(Collation); w.B(0);
                    var ack = new TdsWriter();
                    ack.B(1); ack.Bytes(new byte[] { 0x74, 0x00, 0x00, 0x04 }); ack.BVar("Microsoft SQL Server"); ack.Bytes(new byte[] { 0x0D, 0x00, 0x0F, 0xA0 });
                    w.B(0xAD); w.U16(ack.Length); w.Bytes(ack.ToArray());
                    w.B(0xFD); w.U16(0); w.U16(0); w.U64(0);
                    SendPacket(0x04, w.ToArray());
                    return true;
                }
            }
            items.Add(new DoneItem { Status = 0x02 });
            Send(items);
            return false;
        }

        // ---- RPC ----

        List<Item> Rpc(byte[] d)
        {
            int pos = SkipHeaders(d);
            string name = null;
            int procId = 0;
            var ps = new List<RpcParam>();
            try
            {
                int nameLen = BitConverter.ToUInt16(d, pos); pos += 2;
                if (nameLen == 0xFFFF) { procId = BitConverter.ToUInt16(d, pos); pos += 2; }
                else { name = Encoding.Unicode.GetString(d, pos, nameLen * 2); pos += nameLen * 2; }
                pos += 2;   // option flags
                while (pos < d.Length && d[pos] != 0x80 && d[pos] != 0xFF && d[pos] != 0xFE)
                {
                    var p = new RpcParam();
                    int nl = d[pos++];
                    p.Name = Encoding.Unicode.GetString(d, pos, nl * 2); pos += nl * 2;
                    p.Output = (d[pos++] & 0x01) != 0;
                    rp = pos;
                    ReadTypedValue(d, p);
                    pos = rp;
                    ps.Add(p);
                }
            }
            catch (Exception e) when (e is ArgumentException || e is IndexOutOfRangeException || e is NotSupportedException)
            {
                return new List<Item> { new ErrorItem { Number = 8016, Class = 16, Message = "The incoming RPC request could not be read: " + e.Message }, new DoneItem { Token = 0xFE, Status = 0x02 } };
            }
            return session.ExecRpc(name, procId, ps);
        }

        int rp;

        void ReadTypedValue(byte[] d, RpcParam p)
        {
            byte type = d[rp++];
            var col = new Column();
            p.Col = col;
            int U8() => d[rp++];
            int U16() { int v = BitConverter.ToUInt16(d, rp); rp += 2; return v; }
            byte[] Take(int n) { var b = new byte[n]; Buffer.BlockCopy(d, rp, b, 0, n); rp += n; return b; }
            byte[] Plp()
            {
                ulong total = BitConverter.ToUInt64(d, rp); rp += 8;
                if (total == ulong.MaxValue) return null;
                var ms = new MemoryStream();
                while (true)
                {
                    int n = BitConverter.ToInt32(d, rp); rp += 4;
                    if (n == 0) break;
                    ms.Write(d, rp, n); rp += n;
                }
                return ms.ToArray();
            }
            object IntOf(int len, byte[] b) => len switch { 1 => (object)b[0], 2 => BitConverter.ToInt16(b, 0), 4 => BitConverter.ToInt32(b, 0), _ => BitConverter.ToInt64(b, 0) };
            void IntCol(int len) { col.Kind = len switch { 1 => Kind.TinyInt, 2 => Kind.SmallInt, 4 => Kind.Int, _ => Kind.BigInt }; p.Decl = len switch { 1 => "tinyint", 2 => "smallint", 4 => "int", _ => "bigint" }; }
            DateTime Dt(byte[] b) => b.Length == 4
                ? new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                : new DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0));
            decimal Money(byte[] b) => b.Length == 4 ? BitConverter.ToInt32(b, 0) / 10000m : (((long)BitConverter.ToInt32(b, 0) << 32) | BitConverter.ToUInt32(b, 4)) / 10000m;
            switch (type)
            {
                case 0x1F: p.Decl = "int"; col.Kind = Kind.Int; return;                               // NULL type
                case 0x30: IntCol(1); p.Value = d[rp++]; return;
                case 0x34: IntCol(2); p.Value = IntOf(2, Take(2)); return;
                case 0x38: IntCol(4); p.Value = IntOf(4, Take(4)); return;
                case 0x7F: IntCol(8); p.Value = IntOf(8, Take(8)); return;
                case 0x32: col.Kind = Kind.Bit; p.Decl = "bit"; p.Value = d[rp++] != 0; return;
                case 0x3E: col.Kind = Kind.Float; p.Decl = "float"; p.Value = BitConverter.ToDouble(Take(8), 0); return;
                case 0x3B: col.Kind = Kind.Float; p.Decl = "real"; p.Value = (double)BitConverter.ToSingle(Take(4), 0); return;
                case 0x3D: col.Kind = Kind.DateTime; p.Decl = "datetime"; p.Value = Dt(Take(8)); return;
                case 0x3A: col.Kind = Kind.DateTime; p.Decl = "smalldatetime"; p.Value = Dt(Take(4)); return;
                case 0x3C: col.Kind = Kind.Decimal; col.Prec = 19; col.Scale = 4; p.Decl = "money"; p.Value = Money(Take(8)); return;
                case 0x7A: col.Kind = Kind.Decimal; col.Prec = 10; col.Scale = 4; p.Decl = "smallmoney"; p.Value = Money(Take(4)); return;
                case 0x26: { int max = U8(); IntCol(max); int len = U8(); p.Value = len == 0 ? null : IntOf(len, Take(len)); return; }
                case 0x68: { U8(); col.Kind = Kind.Bit; p.Decl = "bit"; int len = U8(); p.Value = len == 0 ? null : (object)(Take(len)[0] != 0); return; }
                case 0x6D: { U8(); col.Kind = Kind.Float; p.Decl = "float"; int len = U8(); p.Value = len == 0 ? null : len == 4 ? (double)BitConverter.ToSingle(Take(4), 0) : (object)BitConverter.ToDouble(Take(8), 0); return; }
                case 0x6E: { U8(); col.Kind = Kind.Decimal; col.Prec = 19; col.Scale = 4; p.Decl = "money"; int len = U8(); p.Value = len == 0 ? null : (object)Money(Take(len)); return; }
                case 0x6F: { U8(); col.Kind = Kind.DateTime; p.Decl = "datetime"; int len = U8(); p.Value = len == 0 ? null : (object)Dt(Take(len)); return; }
                case 0x24: { U8(); col.Kind = Kind.Guid; p.Decl = "uniqueidentifier"; int len = U8(); p.Value = len == 0 ? null : (object)new Guid(Take(16)); return; }
                case 0x6A: case 0x6C:
                    {
                        U8(); byte prec = (byte)U8(), scale = (byte)U8();
                        col.Kind = Kind.Decimal; col.Prec = prec; col.Scale = scale; p.Decl = $"decimal({prec},{scale})";
                        int len = U8();
                        if (len == 0) return;
                        bool positive = d[rp++] == 1;
                        var mag = Take(len - 1);
                        var m = new byte[16]; Buffer.BlockCopy(mag, 0, m, 0, Math.Min(16, mag.Length));
                        var value = new decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), !positive, scale);
                        p.Value = value;
                        return;
                    }
                case 0x28:
                    {
                        col.Kind = Kind.DateTime; p.Decl = "date";
                        int len = U8();
                        if (len == 0) return;
                        var b = Take(3);
                        p.Value = new DateTime(1, 1, 1).AddDays(b[0] | (b[1] << 8) | (b[2] << 16));
                        return;
                    }
                case 0x29: case 0x2A: case 0x2B:
                    {
                        int scale = U8();
                        // Time parameters become nvarchar(16) text, and datetime2 and
                        // datetimeoffset parameters become datetime. SQL Server keeps each of
                        // these types as sent.
                        col.Kind = type == 0x29 ? Kind.String : Kind.DateTime; p.Decl = type == 0x29 ? "nvarchar(16)" : "datetime";
                        int len = U8();
                        if (len == 0) return;
                        var b = Take(len);
                        int tlen = scale <= 2 ? 3 : scale <= 4 ? 4 : 5;
                        long ticks = 0;
                        for (int i = tlen - 1; i >= 0; i--) ticks = (ticks << 8) | b[i];
                        for (int i = scale; i < 7; i++) ticks *= 10;
                        var time = new TimeSpan(ticks);
                        if (type == 0x29) { p.Value = time.ToString(); return; }
                        var date = new DateTime(1, 1, 1).AddDays(b[tlen] | (b[tlen + 1] << 8) | (b[tlen + 2] << 16));
                        p.Value = date + time;
                        // The offset is added to the stored time, and only the resulting local
                        // date-time is kept. SQL Server keeps the offset as part of a
                        // datetimeoffset value.
                        if (type == 0x2B) p.Value = ((DateTime)p.Value).AddMinutes(BitConverter.ToInt16(b, tlen + 3));
                        return;
                    }
                case 0xE7: case 0xA7: case 0xEF: case 0xAF:
                    {
                        int max = U16(); rp += 5;
                        bool unicode = type == 0xE7 || type == 0xEF;
                        col.Kind = Kind.String; col.MaxLen = max == 0xFFFF ? -1 : Math.Max(1, unicode ? max / 2 : max);
                        p.Decl = (unicode ? "nvarchar(" : "varchar(") + (max == 0xFFFF ? "max" : col.MaxLen.ToString()) + ")";
                        byte[] raw;
                        if (max == 0xFFFF) raw = Plp();
                        else { int len = U16(); raw = len == 0xFFFF ? null : Take(len); }
                        if (raw != null) p.Value = unicode ? Encoding.Unicode.GetString(raw) : Encoding.Latin1.GetString(raw);
                        return;
                    }
                case 0xA5: case 0xAD:
                    {
                        int max = U16();
                        // Every binary parameter is declared varbinary(max), whatever its length.
                        // SQL Server declares it with the length sent by the client.
                        col.Kind = Kind.Binary; col.MaxLen = max == 0xFFFF ? -1 : max; p.Decl = "varbinary(max)";
                        if (max == 0xFFFF) p.Value = Plp();
                        else { int len = U16(); p.Value = len == 0xFFFF ? null : Take(len); }
                        return;
                    }
                case 0x63: case 0x23: case 0x22:
                    {
                        rp += 4;   // max length
                        if (type != 0x22) rp += 5;
                        col.Kind = type == 0x22 ? Kind.Binary : Kind.String; col.MaxLen = -1;
                        p.Decl = type == 0x22 ? "image" : type == 0x63 ? "ntext" : "text";
                        int len = BitConverter.ToInt32(d, rp); rp += 4;
                        if (len == -1) return;
                        var raw = Take(len);
                        p.Value = type == 0x22 ? raw : type == 0x63 ? Encoding.Unicode.GetString(raw) : (object)Encoding.Latin1.GetString(raw);
                        return;
                    }
            }
            // Types not handled above, such as table-valued and xml parameters, end up as error
            // 8016 through the catch in Rpc, whereas SQL Server accepts them.
            throw new NotSupportedException($"parameter type 0x{type:X2}");
        }

        // ---- replies ----

        void Send(List<Item> items)
        {
            var w = new TdsWriter();
            foreach (var it in items) Write(w, it);
            SendPacket(0x04, w.ToArray());
        }

        static void Write(TdsWriter w, Item it)
        {
            switch (it)
            {
                case ResultItem r: WriteResult(w, r.Rs); break;
                case DoneItem d: w.B(d.Token); w.U16(d.Status); w.U16(d.Cmd); w.U64((ulong)d.Count); break;
                case ErrorItem e:
                    {
                        var b = new TdsWriter();
                        b.I32(e.Number); b.B(1); b.B(e.Class); b.UsVar(e.Message ?? ""); b.BVar("SQLSTANDIN"); b.BVar(""); b.I32(1);
                        w.B(0xAA); w.U16(b.Length); w.Bytes(b.ToArray());
                        break;
                    }
                case EnvDbItem db: w.EnvDb(db.New, db.Old); break;
                case EnvTxItem tx:
                    w.B(0xE3); w.U16(11); w.B(tx.Type);
                    if (tx.Type == 8) { w.B(8); w.I64(tx.Desc); w.B(0); }
                    else { w.B(0); w.B(8); w.I64(tx.Desc); }
                    break;
                case ReturnStatusItem rs: w.B(0x79); w.I32(rs.Value); break;
                case ReturnValueItem rv:
                    w.B(0xAC); w.U16(rv.Ordinal); w.BVar(rv.Name ?? ""); w.B(0x01); w.I32(0); w.U16(0x0001);
                    if (rv.Col.Kind == Kind.String && rv.Value is string sv && sv.Length > 4000) rv.Col.MaxLen = -1;
                    if (rv.Col.Kind == Kind.Binary && rv.Value is byte[] bv && bv.Length > 8000) rv.Col.MaxLen = -1;
                    TypeInfo(w, rv.Col);
                    Value(w, rv.Col, rv.Value);
                    break;
            }
        }

        static void WriteResult(TdsWriter w, ResultSet rs)
        {
            w.B(0x81); w.U16(rs.Cols.Count);
            foreach (var c in rs.Cols)
            {
                w.I32(0);
                int flags = (c.Nullable ? 0x0001 : 0) | (c.Updatable ? 0x0008 : 0) | (c.IsIdentity ? 0x0010 : 0);
                w.U16(flags);
                TypeInfo(w, c);
                w.BVar(c.Name);
            }
            if (rs.Browse)
            {
                var tables = new List<string>();
                foreach (var c in rs.Cols) if (c.BaseTable != null && !tables.Contains(c.BaseTable)) tables.Add(c.BaseTable);
                var tn = new TdsWriter();
                foreach (var t in tables) { tn.B(1); tn.UsVar(t); }
                w.B(0xA4); w.U16(tn.Length); w.Bytes(tn.ToArray());
                var ci = new TdsWriter();
                for (int i = 0; i < rs.Cols.Count; i++)
                {
                    var c = rs.Cols[i];
                    ci.B((byte)(i + 1));
                    ci.B((byte)(c.BaseTable == null ? 0 : tables.IndexOf(c.BaseTable) + 1));
                    bool diff = c.BaseCol != null && c.BaseCol != c.Name;
                    ci.B((byte)((c.BaseTable == null ? 0x04 : 0) | (c.IsKey ? 0x08 : 0) | (diff ? 0x20 : 0)));
                    if (diff) ci.BVar(c.BaseCol);
                }
                w.B(0xA5); w.U16(ci.Length); w.Bytes(ci.ToArray());
            }
            foreach (var row in rs.Rows)
            {
                w.B(0xD1);
                for (int i = 0; i < rs.Cols.Count; i++) Value(w, rs.Cols[i], row[i]);
            }
        }

        // NOT NULL columns of fixed-length types use the fixed TDS types (no length byte before values).
        static byte FixedType(Column c)
        {
            if (c.Nullable) return 0;
            switch (c.Kind)
            {
                case Kind.TinyInt: return 0x30;
                case Kind.SmallInt: return 0x34;
                case Kind.Int: return 0x38;
                case Kind.BigInt: return 0x7F;
                case Kind.Bit: return 0x32;
                case Kind.Float: return 0x3E;
                // Every date or time column goes out as the 8-byte datetime type, so date,
                // time2-like and datetime2 values reach clients as datetime. SQL Server sends each
                // column in its own type.
                case Kind.DateTime: return 0x3D;
            }
            return 0;
        }

        static void TypeInfo(TdsWriter w, Column c)
        {
            byte fixedType = FixedType(c);
            if (fixedType != 0) { w.B(fixedType); return; }
            switch (c.Kind)
            {
                case Kind.TinyInt: w.B(0x26); w.B(1); break;
                case Kind.SmallInt: w.B(0x26); w.B(2); break;
                case Kind.Int: w.B(0x26); w.B(4); break;
                case Kind.BigInt: w.B(0x26); w.B(8); break;
                case Kind.Bit: w.B(0x68); w.B(1); break;
                // Decimal columns always use the 17-byte form, and a precision of 0 is sent as 38.
                // SQL Server sizes the value by the column's actual precision.
                case Kind.Decimal: w.B(0x6A); w.B(17); w.B(c.Prec == 0 ? (byte)38 : c.Prec); w.B(c.Scale); break;
                case Kind.Float: w.B(0x6D); w.B(8); break;
                case Kind.DateTime: w.B(0x6F); w.B(8); break;
                case Kind.Guid: w.B(0x24); w.B(16); break;
                case Kind.Binary: w.B(0xA5); w.U16(c.MaxLen < 0 ? 0xFFFF : 8000); break;
                default: w.B(0xE7); w.U16(c.MaxLen < 0 ? 0xFFFF : Math.Min(8000, Math.Max(1, c.MaxLen) * 2)); w.Bytes(Collation); break;
            }
        }

        static void Value(TdsWriter w, Column c, object v)
        {
            bool plp = (c.Kind == Kind.String || c.Kind == Kind.Binary) && c.MaxLen < 0;
            if (v == null)
            {
                if (plp) w.U64(ulong.MaxValue);
                else if (c.Kind == Kind.String || c.Kind == Kind.Binary) w.U16(0xFFFF);
                else w.B(0);
                return;
            }
            if (FixedType(c) != 0)
            {   // same data without the length byte
                var tmp = new TdsWriter();
                Value(tmp, new Column { Kind = c.Kind }, v);
                var b = tmp.ToArray();
                w.Bytes(b.AsSpan(1).ToArray());
                return;
            }
            switch (c.Kind)
            {
                case Kind.TinyInt: w.B(1); w.B(Convert.ToByte(v)); break;
                case Kind.SmallInt: w.B(2); w.Bytes(BitConverter.GetBytes(Convert.ToInt16(v))); break;
                case Kind.Int: w.B(4); w.I32(Convert.ToInt32(v)); break;
                case Kind.BigInt: w.B(8); w.I64(Convert.ToInt64(v)); break;
                case Kind.Bit: w.B(1); w.B((bool)v ? (byte)1 : (byte)0); break;
                case Kind.Float: w.B(8); w.Bytes(BitConverter.GetBytes(Convert.ToDouble(v))); break;
                case Kind.Guid: w.B(16); w.Bytes(((Guid)v).ToByteArray()); break;
                case Kind.DateTime:
                    {
                        var dt = (DateTime)v;
                        int days = (int)(dt.Date - new DateTime(1900, 1, 1)).TotalDays;
                        long ticks = (long)Math.Round(dt.TimeOfDay.Ticks / (TimeSpan.TicksPerMillisecond * 10 / 3.0));
                        if (ticks >= 25920000) { days++; ticks = 0; }
                        w.B(8); w.I32(days); w.I32((int)ticks);
                        break;
                    }
                case Kind.Decimal:
                    {
                        decimal m = Math.Round((decimal)v, Math.Min((int)c.Scale, 28), MidpointRounding.AwayFromZero);
                        bool neg = m < 0;
                        m = Math.Abs(m);
                        for (int i = 0; i < c.Scale; i++) m *= 10;
                        m = decimal.Truncate(m);
                        var bits = decimal.GetBits(m);
                        w.B(17); w.B(neg ? (byte)0 : (byte)1);
                        w.I32(bits[0]); w.I32(bits[1]); w.I32(bits[2]); w.I32(0);
                        break;
                    }
                case Kind.Binary:
                    {
                        var b = (byte[])v;
                        if (plp) Plp(w, b); else { w.U16(b.Length); w.Bytes(b); }
                        break;
                    }
                default:
                    {
                        var b = Encoding.Unicode.GetBytes((string)v);
                        if (plp) Plp(w, b); else { w.U16(b.Length); w.Bytes(b); }
                        break;
                    }
            }
        }

        static void Plp(TdsWriter w, byte[] b)
        {
            w.U64((ulong)b.Length);
            if (b.Length > 0) { w.I32(b.Length); w.Bytes(b); }
            w.I32(0);
        }
    }

    class TdsWriter
    {
        readonly MemoryStream ms = new MemoryStream();
        public int Length => (int)ms.Length;
        public byte[] ToArray() => ms.ToArray();
        public void B(byte b) => ms.WriteByte(b);
        public void B(int b) => ms.WriteByte((byte)b);
        public void Bytes(byte[] b) => ms.Write(b, 0, b.Length);
        public void U16(int v) { ms.WriteByte((byte)v); ms.WriteByte((byte)(v >> 8)); }
        public void I32(int v) => Bytes(BitConverter.GetBytes(v));
        public void I64(long v) => Bytes(BitConverter.GetBytes(v));
        public void U64(ulong v) => Bytes(BitConverter.GetBytes(v));
        public void BVar(string s) { s ??= ""; if (s.Length > 255) s = s.Substring(0, 255); B(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
        public void UsVar(string s) { if (s.Length > 65535) s = s.Substring(0, 65535); U16(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
        public void EnvDb(string newDb, string oldDb)
        {
            var b = new TdsWriter();
            b.B(1); b.BVar(newDb); b.BVar(oldDb);
            B(0xE3); U16(b.Length); Bytes(b.ToArray());
        }
    }
}
