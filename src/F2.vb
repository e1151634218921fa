' The manual window: B_Manual shows it, F1_Load keeps it hidden.
Public Class F2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Multiline, read-only and filling the window, so the text scrolls and cannot be edited. The
    ''' lines are joined with vbCrLf because a multiline WinForms TextBox breaks lines only at a
    ''' carriage return and line feed pair.
    ''' </summary>
    Friend WithEvents T_Manual As New TextBox With {
        .Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical,
        .Text = String.Join(vbCrLf, {
            "[군수 지원 추천] 인력·탄약·식량·부품의 가중치(1~4), 추가 보너스, 아이템 가중치와 지역·시간·레벨·순위 범위를 정하고 '출력'을 누르면 추천 군수 지원을 순위와 함께 보여 줍니다.",
            "  '리셋'은 입력을 지우고, '저장'은 표를 엑셀(.xls) 파일로 저장합니다. 'Save'/'Load'는 설정을 .txt 파일로 주고받습니다.",
            "  계산기: 군수 지원 네 곳을 고르고 '출력'을 누르면 시간당 또는 1회당 합계를 보여 줍니다.",
            "[군수 지원표] '출력' 후 36개 군수 지원 전체의 자원, 시간당 양, 순위, 점수를 보여 줍니다.",
            "[제조시간] 인형의 제조 시간(시:분)이나 장비의 제조 시간(분)을 넣고 '출력'을 누르면 해당 목록이 나옵니다. 비워 두면 전체를 보여 줍니다. 인형을 누르면 그림이 나옵니다.",
            "[자율작전] 지역, 작전 종류, 시간·부대·작전능력·드랍·경험치 조건을 정하고 '출력'을 누르면 조건에 맞는 자율작전을 보여 줍니다.",
            "[작전보고서/기타] 현재 레벨과 경험치, 목표 레벨을 넣으면 필요한 작전보고서 수와 남는 경험치를 계산합니다. 아래에서는 보너스를 더해 최종 값을 계산합니다.",
            "오른쪽 위 핀 그림은 창을 항상 위에 고정하고, 'C' 단추는 색상표를 바꿉니다."})}

    ''' <summary>
    ''' Only sets the caption, the size and the one control, so the form is ready to show at once.
    ''' J14 expects the default instance to stay hidden until B_Manual is clicked.
    ''' </summary>
    Public Sub New()
        Text = "설명서"
        ClientSize = New Size(520, 300)
        Controls.Add(T_Manual)
    End Sub
End Class
