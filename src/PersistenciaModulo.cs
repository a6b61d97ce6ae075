/*
 * Moves warehouse balances and sales documents between SQL Server and XML files. DocumentoSaldos
 * runs a query, turns each row into a SaldoBodega and serializes the list to a file.
 * LeerDocumentoVentas deserializes a list of DocumentoVenta from a file and inserts each header
 * into MOD_DOCVTA. For every detail line of that document it calls GuardarDetalle, which inserts
 * into MOD_DETALLEDOCVTA. Both inserts use the same connection and transaction, and a single
 * commit at the end means a failure anywhere rolls back the whole file.
 */
using System;
using System.Collections.Generic;
using System.Data.SqlClient;
using System.IO;
using System.Xml.Serialization;
using static Microsoft.VisualBasic.CompilerServices.Operators;
using static Microsoft.VisualBasic.CompilerServices.Conversions;

namespace Renvalio
{

	public class PersistenciaModulo
	{

		public bool DocumentoSaldos(string nombreDoc)
		{
			try
			{
				SqlCommand sql;
				var serializador = new XmlSerializer(typeof(List<SaldoBodega>));
				// StreamWriter creates or overwrites the file before the query runs.
				var escritor = new StreamWriter(nombreDoc);
				var saldosLista = new List<SaldoBodega>();
				sql = new SqlCommand();
				sql.Connection = Module1.getConnection();
				sql.CommandText = "";
				using (var registro = sql.ExecuteReader())
				{
					while (registro.Read())
					{
						var nFila = new SaldoBodega();
						nFila.CodigoBodega = ToDecimal(registro["saldofis"]);
						saldosLista.Add(nFila);
					}
				}
				// Serialization runs after the reader block has closed.
				serializador.Serialize(escritor, saldosLista);
				escritor.Close();
				// True is the only value returned; any failure reaches the caller as an exception
				// instead of false.
				return true;
			}
			catch (Exception ex)
			{
				throw ex;
			}
		}
		public bool LeerDocumentoVentas(string nonbreDoc)
		{
			
			// Declared outside the try so the catch block can reach its Transaction and roll back.
			SqlCommand sql = new SqlCommand();
			try
			{
				var serializador = new XmlSerializer(typeof(List<DocumentoVenta>));
				List<DocumentoVenta> documentosLista;
				// FileMode.Open throws if the file does not exist; the stream is closed right
				// after deserializing, before any database work.
				using (var lector = new FileStream(nonbreDoc, FileMode.Open))
					documentosLista = (List<DocumentoVenta>)serializador.Deserialize(lector);
				sql.CommandText = "INSERT INTO MOD_DOCVTA (ID_DOC,ID_TIPODOC,RUT,NUMERO_DOC,FECHA_DOC,COD_VENDEDOR,INCLUYE_IVA,COMENTARIO_DOC,NETO_DOC,IVA_DOC,TOTAL_DOC,CIF_DOC,IMPUESTOCIF_DOC,NULO_DOC,CODIGO_BODEGA,IVA_DIA_DOC,NOMBRE_CLIENTE,DIRECCION_CLIENTE,USD_DOC)  " + " VALUES (@ID_DOC,@ID_TIPODOC,@RUT,@NUMERO_DOC,@FECHA_DOC,@COD_VENDEDOR,@INCLUYE_IVA,@COMENTARIO_DOC,@NETO_DOC,@IVA_DOC,@TOTAL_DOC,@CIF_DOC,@IMPUESTOCIF_DOC,@NULO_DOC,@CODIGO_BODEGA,@IVA_DIA_DOC,@NOMBRE_CLIENTE,@DIRECCION_CLIENTE,@USD_DOC)";
				var conexion = Module1.getConnection();
				sql.Connection = conexion;
				// One transaction covers every document and detail in the file.
				SqlTransaction transaction = conexion.BeginTransaction();
				using (transaction)
				{
					sql.Transaction = transaction;

					foreach (DocumentoVenta documento in documentosLista)
					{
						// The same command is reused for every document, so the previous
						// document's parameters must be removed first.
						sql.Parameters.Clear();
						sql.Parameters.AddWithValue("@ID_DOC", documento.IdDoc);
						sql.Parameters.AddWithValue("@ID_TIPODOC", documento.CodTipoDocumento);

						// The VB CompareString treats null as an empty string, so both null and ""
						// for RutCliente are stored as DBNull.
						if (CompareString(documento.RutCliente, string.Empty, false) == 0)
							sql.Parameters.AddWithValue("@RUT", DBNull.Value);
						else
							sql.Parameters.AddWithValue("@RUT", documento.RutCliente);

						if (CompareString(documento.Nombre, string.Empty, false) == 0)
							sql.Parameters.AddWithValue("@NOMBRE_CLIENTE", DBNull.Value);
						else
							sql.Parameters.AddWithValue("@NOMBRE_CLIENTE", documento.Nombre);

						if (CompareString(documento.Direccion, string.Empty, false) == 0)
							sql.Parameters.AddWithValue("@DIRECCION_CLIENTE", DBNull.Value);
						else
							sql.Parameters.AddWithValue("@DIRECCION_CLIENTE", documento.Direccion);

						sql.Parameters.AddWithValue("@NUMERO_DOC", documento.NumeroDocumento);
						sql.Parameters.AddWithValue("@FECHA_DOC", documento.FechaEmision);
						sql.Parameters.AddWithValue("@COD_VENDEDOR", documento.CodVendedor);
						sql.Parameters.AddWithValue("@INCLUYE_IVA", documento.IncluyeIva);
						sql.Parameters.AddWithValue("@COMENTARIO_DOC", documento.Comentario);
						sql.Parameters.AddWithValue("@NETO_DOC", documento.Neto);
						sql.Parameters.AddWithValue("@IVA_DOC", documento.Iva);
						sql.Parameters.AddWithValue("@TOTAL_DOC", documento.Total);
						sql.Parameters.AddWithValue("@CIF_DOC", documento.TotalCif);
						sql.Parameters.AddWithValue("@IMPUESTOCIF_DOC", documento.ImpuestoLeyCif);
						sql.Parameters.AddWithValue("@NULO_DOC", documento.Nulo);
						sql.Parameters.AddWithValue("@CODIGO_BODEGA", documento.CodigoBodega);
						sql.Parameters.AddWithValue("@IVA_DIA_DOC", documento.ValorIva);
						sql.Parameters.AddWithValue("@USD_DOC", documento.Dolar);
						// Each document's header row is inserted before any of its detail rows.
						sql.ExecuteNonQuery();
						foreach (DocumentoVentaDetalle detalle in documento.Detalles)
						{
							// A ref argument must be a variable, not a property or the foreach
							// variable, so both values are copied into locals and the transaction
							// is written back afterwards.
							var transaccionActual = sql.Transaction;
							var detalleActual = detalle;
							GuardarDetalle(ref detalleActual, ref transaccionActual);
							sql.Transaction = transaccionActual;
						}
					}
					// The commit runs once, after every document, so nothing from the file is
					// saved if any insert fails.
					sql.Transaction.Commit();
				}
				
				return true;
			}
			catch (Exception ex)
			{
				// Transaction is still null when the failure happens before it is assigned, such
				// as in file reading or deserialization, so there is nothing to roll back.
				if (sql.Transaction != null)
					sql.Transaction.Rollback();
				throw ex;
			}
		}

		public void GuardarDetalle(ref DocumentoVentaDetalle detalle, ref SqlTransaction transaction)
		{
			try
			{
				var sql = new SqlCommand();
				// Taking the connection from the transaction makes this insert join the caller's
				// open transaction.
				sql.Connection = transaction.Connection;
				sql.Transaction = transaction;
				sql.CommandText = "INSERT INTO MOD_DETALLEDOCVTA (ID_DOC,CODIGO_BODEGA,ID_DETALLE,CODIGO_PRODUCTO,CANTIDAD_DETALLE,PRECIO_UNI,UNIDAD_DETALLE,DESCRIPCION_DETALLE,CIF_UNI,ZETA_DETALLE,SUBTOTAL_DETALLE,SUBCIF_DETALLE) " + "VALUES (@ID_DOC,@CODIGO_BODEGA,@ID_DETALLE,@CODIGO_PRODUCTO,@CANTIDAD_DETALLE,@PRECIO_UNI,@UNIDAD_DETALLE,@DESCRIPCION_DETALLE,@CIF_UNI,@ZETA_DETALLE,@SUBTOTAL_DETALLE,@SUBCIF_DETALLE)";
				// ID_DOC and CODIGO_BODEGA come from the detail itself and are not copied from its
				// header here.
				sql.Parameters.AddWithValue("@ID_DOC", detalle.IdDoc);
				sql.Parameters.AddWithValue("@CODIGO_BODEGA", detalle.CodigoBodega);
				sql.Parameters.AddWithValue("@ID_DETALLE", detalle.IdDetalle);
				sql.Parameters.AddWithValue("@CODIGO_PRODUCTO", detalle.CodigoProducto);
				sql.Parameters.AddWithValue("@CANTIDAD_DETALLE", detalle.Cantidad);
				sql.Parameters.AddWithValue("@PRECIO_UNI", detalle.PrecioUnitario);
				sql.Parameters.AddWithValue("@UNIDAD_DETALLE", detalle.Unidad);
				sql.Parameters.AddWithValue("@DESCRIPCION_DETALLE", detalle.Descripcion);
				sql.Parameters.AddWithValue("@CIF_UNI", detalle.CifUnitario);
				sql.Parameters.AddWithValue("@ZETA_DETALLE", detalle.DocumentoZeta);
				sql.Parameters.AddWithValue("@SUBTOTAL_DETALLE", detalle.Precio);
				sql.Parameters.AddWithValue("@SUBCIF_DETALLE", detalle.Cif);
				sql.ExecuteNonQuery();
			}
			catch (Exception ex)
			{
				throw ex;
			}
		}

		/// <summary>
		/// The debugger steps over this empty constructor.
		/// </summary>
		[System.Diagnostics.DebuggerNonUserCode()]
		public PersistenciaModulo() : base()
		{
		}
	}

}
