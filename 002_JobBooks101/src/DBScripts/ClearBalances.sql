Update SHACT Set ActBeg=0,ActBaln1=0,ActBaln2=0,ActBaln3=0,ActBaln4=0,ActBaln5=0,ActBaln6=0,ActBaln7=0,ActBaln8=0,ActBaln9=0,ActBaln10=0,ActBaln11=0,ActBaln12=0,ActBaln13=0;
Update APVen Set VenWithMTD=0,VenLabMTD=0,VenWithYTD=0,VenLabYTD=0,VenGLWithMTD=0,VenGLLabMTD=0,VenGLWithYTD=0,VenGLLabYTD=0,VenPurYTD=0;
Update APCHK Set ChkBalance=0;
Update ArBillCod Set BillCodMtdAmt=0,BillCodYtdAmt=0;
Update ArCus Set CusFinChrg=0,CusRetainage=0,CusYTDChrg=0,Cus30Days=0,Cus60Days=0,Cus90Days=0,CusChrges=0,CusPayment=0,CusTotal=0;
Update JCDES Set DesBill=0,DesRecd=0,DesDrws=0,DesEM=0,DesCost=0,DesCurrL=0,DesCurrH=0,DesCurrD=0,DesCurrM=0,DesJTDL=0,DesJtdH=0,DesJtdD=0,DesJtdM=0;
Update JCJPH Set JPhCurD=0,JPhCurU=0,JPhJtdD=0,JPhJtdU=0;
